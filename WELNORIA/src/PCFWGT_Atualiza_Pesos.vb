' Loads an Excel sheet of product weights into a grid, reformats it, and on confirmation writes
' those weights into the product table. Picking a file loads and formats the grid and then enables
' the update button. The update walks the grid rows, seeks each 7-character code in the PCFPRO3
' order, stores the weights, and counts matches and misses. The last fixed grid column shows row
' numbers that are drawn at paint time.
Imports Apollo.ApolloAPI
Imports C1.Win.C1FlexGrid

Public Class PCFWGT_Atualiza_Pesos
    Private Sub PCFWGT_Atualiza_Pesos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnAtualiza.Enabled = False
        ' Owner drawing lets Grid1_OwnerDrawCell supply the row numbers.
        Grid1.DrawMode = C1.Win.C1FlexGrid.DrawModeEnum.OwnerDraw
        Grid1.Cols(0).Width = 40
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnFileDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileDialog.Click
        Dim mFilesFolder
        Dim OFD = New OpenFileDialog()
        OFD.DefaultExt = "xlsx"
        OFD.Filter = "Excel Worksheets 2003(*.xls)|*.xls|Excel Worksheets 2007(*.xlsx)|*.xlsx"
        OFD.CheckPathExists = True
        OFD.CheckFileExists = True
        OFD.Title = "Seleccione um ficheiro"
        OFD.InitialDirectory = Dranovik1.mDirectory
        If OFD.ShowDialog() = DialogResult.OK Then
            mFilesFolder = OFD.FileName
            sFileName.Text = mFilesFolder
            xLoadGrid(mFilesFolder)
        End If

    End Sub
    Function xLoadGrid(ByVal mSelectedFile)
        Grid1.LoadExcel(mSelectedFile)
        xGridFormat()
        btnAtualiza.Enabled = True
    End Function

    Function xGridFormat()
        Dim i
        Dim YellowCol As C1.Win.C1FlexGrid.CellStyle = Grid1.Styles.Add("YellowCol")
        YellowCol.BackColor = Color.Yellow
        YellowCol.Font = New Font("Arial", 10, FontStyle.Bold)
        Grid1.Cols(0).Width = 40
        ' Row 1 holds the sheet headers, which become the column captions; RemoveItem(1) below
        ' then removes it and shifts the later rows up by one.
        Grid1.Cols(1).Caption = Grid1.Item(1, 1)
        Grid1.Cols(2).Caption = Grid1.Item(1, 2)
        Grid1.Cols(3).Caption = Grid1.Item(1, 3)
        Grid1.Cols(4).Caption = Grid1.Item(1, 4)

        For i = 3 To Grid1.Rows.Count - 1
            ' Keeps the first 7 characters, so "1234567-A" becomes "1234567".
            Grid1.Item(i, 1) = Mid(Grid1.Item(i, 1), 1, 7)
            Grid1.SetCellStyle(i, 1, "YellowCol")
        Next
        Grid1.Cols(1).TextAlign = 1

        Grid1.RemoveItem(1)

    End Function

    Private Sub btnAtualiza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAtualiza.Click
        Dim i, AA_CODE, ii1, ii2
        Dim AtualizacoesOK, SemCorresp
        If MsgBox("Vai actualizar os Pesos na ficha dos Produtos. Continua?", MsgBoxStyle.YesNo, Dranovik1.mSystemName) = MsgBoxResult.Yes Then
            AtualizacoesOK = 0
            SemCorresp = 0

            DranovikX.XUSE(Dranovik1.fPCFPRO, "RW")
            sx_SetOrder(sx_TagArea("PCFPRO3"))


            For i = 2 To Grid1.Rows.Count - 1
                AA_CODE = Mid(Grid1.Item(i, 1), 1, 7)
                ' Codes shorter than 7 characters after trimming are skipped and counted in
                ' neither total.
                If Len(Trim(AA_CODE)) = 7 Then
                    sx_Seek(AA_CODE)
                    ' A zero result means the seek found the product; otherwise the row counts as
                    ' without a match.
                    If sx_Eof() = 0 Then

                        ii1 = Grid1.Item(i, 3)
                        ii2 = Grid1.Item(i, 4)

                        sx_PutDouble("P_WEIGHT", ii1)
                        ' A zero second weight copies the first, so the values 3.5 and 0 store 3.5
                        ' in both fields.
                        If ii2 = 0 Then
                            sx_PutDouble("P_WEIGHT2", ii1)
                        Else
                            sx_PutDouble("P_WEIGHT2", ii2)
                        End If

                        AtualizacoesOK += 1
                    Else
                        SemCorresp += 1
                    End If
                End If
            Next
            sx_CloseAll()

            MsgBox("Atualizações = " & AtualizacoesOK.ToString() & vbCrLf & "Sem correspondência = " & SemCorresp.ToString())

        End If

    End Sub

    Private Sub Grid1_OwnerDrawCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.OwnerDrawCellEventArgs) Handles Grid1.OwnerDrawCell

        Dim IJ As Integer
        If e.Row >= Grid1.Rows.Fixed And e.Col = Grid1.Cols.Fixed - 1 Then
            ' Numbers data rows from 1; with one fixed row, grid row 3 shows 3.
            IJ = e.Row - Grid1.Rows.Fixed + 1
            e.Text = IJ.ToString
        End If

    End Sub
End Class
