' Shows a grid of posting-account rules and lets the user add, modify, delete, print or wipe them.
' The load handler styles the grid and then fills it from a shared read of the table. Each row
' keeps its table record number in the last column. Modify and Delete only arm the grid through
' the shared flags on Dranovik1, and the double-click handler then acts on the chosen row. Every
' change reopens the table and refills the grid, so the grid never holds edits of its own.
Imports Apollo.ApolloAPI
Public Class PCFXPP_Tabela_de_Contas

    ''' <summary>
    ''' Styling runs first because it sets the 33 columns that the rows built by xLoadGrid3 are
    ''' split into.
    ''' </summary>
    Private Sub PCFXPP_Tabela_de_Contas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        xGrid3Style()
        xLoadGrid3()
    End Sub

    Public Function xGrid3Style()
        ' Uses 33 columns (0 to 32): column 0 is left empty, 1-4 hold group, class, description
        ' and journal, 5-31 hold nine triples of account, D/C and type, and 32 holds the record
        ' number, which gets no caption or width.
        Grid3.Cols.Count = 33
        Grid3.AllowEditing = False
        Grid3.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid3.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid3.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid3.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid3.ShowCursor = False
        With Grid3
            Dim st1 As C1.Win.C1FlexGrid.CellStyle = .Styles.Add("Style1")
            Dim st2 As C1.Win.C1FlexGrid.CellStyle = .Styles.Add("Style2")
            Dim st3 As C1.Win.C1FlexGrid.CellStyle = .Styles.Add("Style3")
            Dim st4 As C1.Win.C1FlexGrid.CellStyle = .Styles.Add("Style4")
            Dim st5 As C1.Win.C1FlexGrid.CellStyle = .Styles.Add("Style5")
            Dim st6 As C1.Win.C1FlexGrid.CellStyle = .Styles.Add("Style6")
            Dim st7 As C1.Win.C1FlexGrid.CellStyle = .Styles.Add("Style7")
            Dim st8 As C1.Win.C1FlexGrid.CellStyle = .Styles.Add("Style8")
            Dim st9 As C1.Win.C1FlexGrid.CellStyle = .Styles.Add("Style9")
            ' Styles 6-9 repeat the colours of 1-4, so the nine account triples cycle through five
            ' colours, and triples 1 and 6 look the same.
            st1.BackColor = Color.PaleGreen
            st2.BackColor = Color.PaleTurquoise
            st3.BackColor = Color.Pink
            st4.BackColor = Color.LightGray
            st5.BackColor = Color.LightYellow
            st6.BackColor = Color.PaleGreen
            st7.BackColor = Color.PaleTurquoise
            st8.BackColor = Color.Pink
            st9.BackColor = Color.LightGray
            .Cols(5).Style = .Styles("Style1")
            .Cols(6).Style = .Styles("Style1")
            .Cols(7).Style = .Styles("Style1")
            .Cols(8).Style = .Styles("Style2")
            .Cols(9).Style = .Styles("Style2")
            .Cols(10).Style = .Styles("Style2")
            .Cols(11).Style = .Styles("Style3")
            .Cols(12).Style = .Styles("Style3")
            .Cols(13).Style = .Styles("Style3")
            .Cols(14).Style = .Styles("Style4")
            .Cols(15).Style = .Styles("Style4")
            .Cols(16).Style = .Styles("Style4")
            .Cols(17).Style = .Styles("Style5")
            .Cols(18).Style = .Styles("Style5")
            .Cols(19).Style = .Styles("Style5")
            .Cols(20).Style = .Styles("Style6")
            .Cols(21).Style = .Styles("Style6")
            .Cols(22).Style = .Styles("Style6")
            .Cols(23).Style = .Styles("Style7")
            .Cols(24).Style = .Styles("Style7")
            .Cols(25).Style = .Styles("Style7")
            .Cols(26).Style = .Styles("Style8")
            .Cols(27).Style = .Styles("Style8")
            .Cols(28).Style = .Styles("Style8")
            .Cols(29).Style = .Styles("Style9")
            .Cols(30).Style = .Styles("Style9")
            .Cols(31).Style = .Styles("Style9")
            .Cols(1).Caption = "Grp"
            .Cols(2).Caption = "Cla"
            .Cols(3).Caption = "Descrição"
            .Cols(4).Caption = "Diário"
            .Cols(5).Caption = "Conta 1"
            .Cols(6).Caption = "D/C"
            .Cols(7).Caption = "Tipo"
            .Cols(8).Caption = "Conta 2"
            .Cols(9).Caption = "D/C"
            .Cols(10).Caption = "Tipo"
            .Cols(11).Caption = "Conta 3"
            .Cols(12).Caption = "D/C"
            .Cols(13).Caption = "Tipo"
            .Cols(14).Caption = "Conta 4"
            .Cols(15).Caption = "D/C"
            .Cols(16).Caption = "Tipo"
            .Cols(17).Caption = "Conta 5"
            .Cols(18).Caption = "D/C"
            .Cols(19).Caption = "Tipo"
            .Cols(20).Caption = "Conta 6"
            .Cols(21).Caption = "D/C"
            .Cols(22).Caption = "Tipo"
            .Cols(23).Caption = "Conta 7"
            .Cols(24).Caption = "D/C"
            .Cols(25).Caption = "Tipo"
            .Cols(26).Caption = "Conta 8"
            .Cols(27).Caption = "D/C"
            .Cols(28).Caption = "Tipo"
            .Cols(29).Caption = "Conta 9"
            .Cols(30).Caption = "D/C"
            .Cols(31).Caption = "Tipo"
            .Cols(5).Width = 60
            .Cols(6).Width = 30
            .Cols(7).Width = 50
            .Cols(8).Width = 60
            .Cols(9).Width = 30
            .Cols(10).Width = 50
            .Cols(11).Width = 60
            .Cols(12).Width = 30
            .Cols(13).Width = 50
            .Cols(14).Width = 60
            .Cols(15).Width = 30
            .Cols(16).Width = 50
            .Cols(17).Width = 60
            .Cols(18).Width = 30
            .Cols(19).Width = 50
            .Cols(20).Width = 60
            .Cols(21).Width = 30
            .Cols(22).Width = 50
            .Cols(23).Width = 60
            .Cols(24).Width = 30
            .Cols(25).Width = 50
            .Cols(26).Width = 60
            .Cols(27).Width = 30
            .Cols(28).Width = 50
            .Cols(29).Width = 60
            .Cols(30).Width = 30
            .Cols(31).Width = 50
        End With
    End Function

    Public Function xLoadGrid3()
        ' Cutting the row count to 1 removes every data row but keeps the header row, so each
        ' reload starts from an empty grid.
        Grid3.Rows.Count = 1
        Grid3.Redraw = False
        ' Opened shared because this is only a read. Delete and zap open the same table exclusive.
        Call XUSE(Dranovik1.fPCFXPP, "SHARE")
        sx_SetOrder(sx_TagArea("PCFXPP1"))
        sx_GoTop()
        ' The loop runs until sx_Eof stops returning 0, so an empty table leaves only the header
        ' row.
        Do While sx_Eof() = 0
            Dim Lin As String
            ' Each row starts with an empty field for column 0. Then come 31 data fields and the
            ' record number, which makes 32 tabs and 33 cells to match the column count set in
            ' xGrid3Style.
            Lin = "" & vbTab
            Lin = Lin & sx_GetString("C_GRUPO") & vbTab
            Lin = Lin & sx_GetString("C_CLASSE") & vbTab
            Lin = Lin & sx_GetString("C_DESCR") & vbTab
            Lin = Lin & sx_GetString("C_DIARIO") & vbTab
            Lin = Lin & sx_GetString("C_CONTA1") & vbTab
            Lin = Lin & sx_GetString("C_DBIND1") & vbTab
            Lin = Lin & sx_GetString("C_TYPE1") & vbTab
            Lin = Lin & sx_GetString("C_CONTA2") & vbTab
            Lin = Lin & sx_GetString("C_DBIND2") & vbTab
            Lin = Lin & sx_GetString("C_TYPE2") & vbTab
            Lin = Lin & sx_GetString("C_CONTA3") & vbTab
            Lin = Lin & sx_GetString("C_DBIND3") & vbTab
            Lin = Lin & sx_GetString("C_TYPE3") & vbTab
            Lin = Lin & sx_GetString("C_CONTA4") & vbTab
            Lin = Lin & sx_GetString("C_DBIND4") & vbTab
            Lin = Lin & sx_GetString("C_TYPE4") & vbTab
            Lin = Lin & sx_GetString("C_CONTA5") & vbTab
            Lin = Lin & sx_GetString("C_DBIND5") & vbTab
            Lin = Lin & sx_GetString("C_TYPE5") & vbTab
            Lin = Lin & sx_GetString("C_CONTA6") & vbTab
            Lin = Lin & sx_GetString("C_DBIND6") & vbTab
            Lin = Lin & sx_GetString("C_TYPE6") & vbTab
            Lin = Lin & sx_GetString("C_CONTA7") & vbTab
            Lin = Lin & sx_GetString("C_DBIND7") & vbTab
            Lin = Lin & sx_GetString("C_TYPE7") & vbTab
            Lin = Lin & sx_GetString("C_CONTA8") & vbTab
            Lin = Lin & sx_GetString("C_DBIND8") & vbTab
            Lin = Lin & sx_GetString("C_TYPE8") & vbTab
            Lin = Lin & sx_GetString("C_CONTA9") & vbTab
            Lin = Lin & sx_GetString("C_DBIND9") & vbTab
            Lin = Lin & sx_GetString("C_TYPE9") & vbTab
            ' The record number goes in the last cell, where the double-click handler reads it
            ' back as Cols.Count - 1. Any new column must keep it last.
            Lin = Lin & sx_RecNo()
            Grid3.AddItem(Lin)
            Call sx_Skip(1)
        Loop
        Call sx_Close()
        ' Drawing is held off while rows are added and turned back on only once the table is
        ' closed.
        Grid3.Redraw = True
        Grid3.Refresh()
    End Function

    Private Sub miAdd_Click(sender As Object, e As EventArgs) Handles miAdd.Click
        ' mFunction is shared state. It is set before the dialog opens and is left as "Add"
        ' afterwards.
        Dranovik1.mFunction = "Add"
        Dim MYBOX As New PCFXPP_Item
        MYBOX.ShowDialog()
        MYBOX.Dispose()
        ' Reloads whether the dialog saved anything or not.
        xLoadGrid3()
    End Sub

    Private Sub miModify_Click(sender As Object, e As EventArgs) Handles miModify.Click
        ' Only arms the grid. The focus cell and cursor become visible so the user can pick a row,
        ' and the edit itself waits for the double-click.
        Grid3.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid3.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid3.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid3.ShowCursor = True
        Dranovik1.mFunction = "Modify"
        Dranovik1.mGridActive = True
    End Sub

    ''' <summary>
    ''' Same arming as Modify but with mFunction set to "Delete". Nothing is removed until the
    ''' double-click and its confirmation.
    ''' </summary>
    Private Sub miDelete_Click(sender As Object, e As EventArgs) Handles miDelete.Click
        Grid3.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid3.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid3.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid3.ShowCursor = True
        Dranovik1.mFunction = "Delete"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub miPrint_Click(sender As Object, e As EventArgs) Handles miPrint.Click
        ' The report path is built from mPath8 and a fixed file name. If the file is missing, only
        ' a message is shown.
        Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFXPP.rpt"
        If Not System.IO.File.Exists(Dranovik1.mReport) Then
            MsgBox("Mapa não definido", MsgBoxStyle.Information)
        Else
            ' These are shared fields on Dranovik1, so each one is reset here so that no value
            ' left by an earlier report carries into this one.
            Dranovik1.mFilter = ""
            Dranovik1.mSubRep = ""
            Dranovik1.mChangeSeq = False
            Dranovik1.mRepName = "Tabela de Contas de Lançamento"
            Dim MyBox As New CRPrint
            MyBox.ShowDialog()
            MyBox.Dispose()
        End If
    End Sub
    Private Sub Grid1_DoubleClick(sender As Object, e As EventArgs) Handles Grid3.DoubleClick
        ' Double-clicks do nothing unless Modify or Delete armed the grid first.
        If Dranovik1.mGridActive Then
            ' Takes the record number from the last column of the current row and stores it in
            ' mPointer1 before any dialog or delete uses it.
            Dranovik1.mPointer1 = Grid3.GetData(Grid3.Row, Grid3.Cols.Count - 1)
            ' Puts back the unarmed look set in xGrid3Style, with a softer focus colour than the
            ' one set when arming.
            Grid3.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid3.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid3.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid3.ShowCursor = False
            Dim xReload
            xReload = False
            If Dranovik1.mFunction = "Modify" Then
                Dim MyBox As New PCFXPP_Item
                MyBox.ShowDialog()
                MyBox.Dispose()
                xReload = True
            ElseIf Dranovik1.mFunction = "Delete" Then
                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "L2000") = MsgBoxResult.Yes Then
                    Call XUSE(Dranovik1.fPCFXPP, "EXCLUSIVE")
                    sx_SetOrder(sx_TagArea("PCFXPP1"))
                    ' Moves straight to the stored record number, so the order set on the line
                    ' above does not change which record is deleted.
                    sx_Go(Dranovik1.mPointer1)
                    sx_Delete()
                    ' Packing removes the deleted record and can renumber the ones after it, so
                    ' the record numbers held in the grid go stale. The reload below replaces
                    ' them.
                    sx_Pack()
                    sx_Close()
                    xReload = True
                End If
            Else
                ' Reached when the grid was armed with any mode other than Modify or Delete.
                MsgBox(Dranovik1.mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
            End If
            ' A declined delete confirmation skips the reload, because nothing changed.
            If xReload Then xLoadGrid3()
            ' Disarms the grid in every case, including a declined delete, so the user must choose
            ' Modify or Delete again before the next double-click acts.
            Dranovik1.mGridActive = False
        End If
    End Sub

    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        ' Disposing the form is what closes this screen.
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' Same steps as the print menu item. It also resets the shared report fields before
        ' opening CRPrint.
        Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFXPP.rpt"
        If Not System.IO.File.Exists(Dranovik1.mReport) Then
            MsgBox("Mapa não definido", MsgBoxStyle.Information)
        Else
            Dranovik1.mFilter = ""
            Dranovik1.mSubRep = ""
            Dranovik1.mChangeSeq = False
            Dranovik1.mRepName = "Tabela de Contas de Lançamento"
            Dim MyBox As New CRPrint
            MyBox.ShowDialog()
            MyBox.Dispose()
        End If
    End Sub

    Private Sub miZap_Click(sender As Object, e As EventArgs) Handles miZap.Click
        ' Wipes every record after a single confirmation. It needs the table opened exclusive, and
        ' it reloads so the grid shows the now empty table.
        If MsgBox("Tem a certeza que quer limpar TODA a tabela?", MsgBoxStyle.YesNo, "L2000") = MsgBoxResult.Yes Then
            Call XUSE(Dranovik1.fPCFXPP, "EXCLUSIVE")
            sx_Zap()
            sx_Close()
            xLoadGrid3()
        End If
    End Sub
End Class
