' Prepares the item-list form when it loads. It sets up a read-only grid that selects whole rows
' and builds two DataTables, whose column names also set the widths and number formats of two
' Infragistics grids. It then fills four drop-down combos: units and packaging come from fixed
' arrays, while warehouses and works are read record by record from Apollo tables opened with
' "SHARE" and closed after each pass. Price formats depend on mDec, which switches between five
' and two decimals. Once the combos are filled, it calls the routines that load reserved stock and
' pending items, and finally writes the panel header from the document fields.
Imports Apollo

Partial Public Class PCF220_ListItens
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses can bind to its events; the Load routine fills
    ''' it from the warehouse table.
    ''' </summary>
    Friend WithEvents sArm As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sTaxaIva As AxPOWERCOMBOLib.AxPowerCombo

    Private Sub PCF220_ListItens_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Inicializações
        Grid1.Rows.Count = 1
        ' Grid1 is display-only: editing is off, clicks select whole rows, and the focus
        ' rectangle, highlight and cursor are all suppressed.
        Grid1.AllowEditing = False
        Grid1.SelectionMode = Global.C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = Global.C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = Global.C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = Global.C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False
        Grid1.ContextMenu = Context220
        Grid1.AllowDrop = True

        ' Cria DataTable
        Dim column As DataColumn = New DataColumn("Produto", GetType(String))
        ' MaxLength applies only to the two text columns, so longer strings are rejected by the
        ' DataTable rather than truncated.
        column.MaxLength = 16
        DT2.Columns.Add(column)
        column = New DataColumn("Nome", GetType(String))
        column.MaxLength = 35
        DT2.Columns.Add(column)
        column = New DataColumn("Stock", GetType(Double))
        DT2.Columns.Add(column)
        column = New DataColumn("Preço1", GetType(Double))
        DT2.Columns.Add(column)
        column = New DataColumn("Preço2", GetType(Double))
        DT2.Columns.Add(column)
        column = New DataColumn("Preço3", GetType(Double))
        DT2.Columns.Add(column)
        column = New DataColumn("Preço4", GetType(Double))
        DT2.Columns.Add(column)
        column = New DataColumn("Preço5", GetType(Double))
        DT2.Columns.Add(column)
        column = New DataColumn("Preço6", GetType(Double))
        DT2.Columns.Add(column)
        ' Recno2 is an integer kept with each row but hidden in Grid2 below.
        column = New DataColumn("Recno2", GetType(Integer))
        DT2.Columns.Add(column)

        ' The band columns are looked up by the same names as the DT2 columns, so renaming a
        ' column on one side means changing the other as well.
        Grid2.DisplayLayout.Bands(0).Columns("Produto").Width = 75
        Grid2.DisplayLayout.Bands(0).Columns("Nome").Width = 235
        Grid2.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid2.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço2").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço3").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço4").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço5").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço6").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Recno2").Hidden = True
        ' With mDec = 5, a price of 1234.5 shows as "1,234.50000"; any other value gives
        ' "1,234.50".
        If mDec = 5 Then
            Grid2.DisplayLayout.Bands(0).Columns("Preço1").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Preço2").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Preço3").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Preço4").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Preço5").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Preço6").Format = "##,##0.00000"
        Else
            Grid2.DisplayLayout.Bands(0).Columns("Preço1").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Preço2").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Preço3").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Preço4").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Preço5").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Preço6").Format = "###,##0.00"
        End If

        ' Cria DataTable
        column = New DataColumn("Produto", GetType(String))
        DT3.Columns.Add(column)
        column = New DataColumn("Nome", GetType(String))
        DT3.Columns.Add(column)
        column = New DataColumn("Quant", GetType(Double))
        DT3.Columns.Add(column)
        column = New DataColumn("Preço", GetType(Double))
        DT3.Columns.Add(column)
        column = New DataColumn("Moeda", GetType(String))
        DT3.Columns.Add(column)
        column = New DataColumn("Valor", GetType(Double))
        DT3.Columns.Add(column)
        column = New DataColumn("Encomenda", GetType(String))
        DT3.Columns.Add(column)
        column = New DataColumn("Data", GetType(Date))
        DT3.Columns.Add(column)
        column = New DataColumn("Linha", GetType(String))
        DT3.Columns.Add(column)
        ' Recno3 mirrors Recno2: it is kept with each row but hidden in Grid3.
        column = New DataColumn("Recno3", GetType(Integer))
        DT3.Columns.Add(column)

        Grid3.DisplayLayout.Bands(0).Columns("Produto").Width = 70
        Grid3.DisplayLayout.Bands(0).Columns("Nome").Width = 230
        Grid3.DisplayLayout.Bands(0).Columns("Quant").Width = 45
        Grid3.DisplayLayout.Bands(0).Columns("Preço").Width = 65
        Grid3.DisplayLayout.Bands(0).Columns("Moeda").Width = 40
        Grid3.DisplayLayout.Bands(0).Columns("Valor").Width = 70
        Grid3.DisplayLayout.Bands(0).Columns("Encomenda").Width = 70
        Grid3.DisplayLayout.Bands(0).Columns("Data").Width = 80
        Grid3.DisplayLayout.Bands(0).Columns("Linha").Width = 30
        Grid3.DisplayLayout.Bands(0).Columns("Recno3").Hidden = True

        If mDec = 5 Then
            Grid3.DisplayLayout.Bands(0).Columns("Preço").Format = "##,##0.00000"
        Else
            Grid3.DisplayLayout.Bands(0).Columns("Preço").Format = "###,##0.00"
        End If

        ' Quant shows no decimals, so 1500.4 appears as "1,500". Valor keeps two decimals whatever
        ' mDec is.
        Grid3.DisplayLayout.Bands(0).Columns("Quant").Format = "###,##0"
        Grid3.DisplayLayout.Bands(0).Columns("Valor").Format = "###,##0.00"

        Grid3.DisplayLayout.Bands(0).Columns("Quant").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Grid3.DisplayLayout.Bands(0).Columns("Preço").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Grid3.DisplayLayout.Bands(0).Columns("Valor").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Grid3.DisplayLayout.Bands(0).Columns("Data").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center

        ' Descrição das Unidades
        sUn.AllHeaderCaptions = "Unidades"
        ' MaxVisible equals the five entries, so the whole list opens without scrolling.
        sUn.MaxVisible = 5
        Dim I As Integer
        Dim uns(4) As String
        ' The first entry is three spaces, and it is used below as the default text.
        uns(0) = "   " : uns(1) = "Mts" : uns(2) = "Km " : uns(3) = "Lts" : uns(4) = "Hr "
        For I = 0 To 4
            sUn.AddRow()
            sUn.set_ItemText(I, 0, uns(I))
        Next
        sUn.EditText = uns(0)

        ' Descrição das Embalagem
        sEmbala.AllHeaderCaptions = "Embalagem"
        sEmbala.MaxVisible = 4
        Dim aEmbala(3) As String
        aEmbala(0) = "   " : aEmbala(1) = "BOB" : aEmbala(2) = "PEC" : aEmbala(3) = "ROL"
        For I = 0 To 3
            sEmbala.AddRow()
            sEmbala.set_ItemText(I, 0, aEmbala(I))
        Next
        sEmbala.EditText = uns(0)

        ' Armazens
        XUSE(fPCFARM, "SHARE")
        sArm.AllHeaderCaptions = "Cod;Armazém"
        ' The visible row count is the full record count, so every warehouse is shown without
        ' scrolling.
        sArm.MaxVisible = ApolloAPI.sx_RecCount()
        ApolloAPI.sx_GoTop()
        Dim ii As Object = 0
        ' The loop walks from sx_GoTop until sx_Eof is non-zero, adding one combo row per record,
        ' with the code in column 0 and the name in column 1.
        While ApolloAPI.sx_Eof() = 0
            sArm.AddRow()
            sArm.set_ItemText(ii, 0, ApolloAPI.sx_GetString("A_CODE"))
            sArm.set_ItemText(ii, 1, ApolloAPI.sx_GetString("A_NAME"))
            ii += 1
            ApolloAPI.sx_Skip(1)
        End While
        ApolloAPI.sx_Close()
        ' The combo starts on the default warehouse code held in mArmazemDefeito.
        sArm.EditText = mArmazemDefeito

        ' Obras
        XUSE(fPCFOBR, "SHARE")
        sObra.AllHeaderCaptions = "Cod;Nome"
        Dim Recs As Object = ApolloAPI.sx_RecCount()
        ' The drop-down is capped at ten visible rows: 25 works show 10 with scrolling, while 6
        ' works show all 6.
        If Recs > 10 Then
            sObra.MaxVisible = 10
        Else
            sObra.MaxVisible = Recs
        End If
        ApolloAPI.sx_GoTop()
        ' The row index is reset so the works combo starts filling at row 0.
        ii = 0
        While ApolloAPI.sx_Eof() = 0
            sObra.AddRow()
            sObra.set_ItemText(ii, 0, ApolloAPI.sx_GetString("O_OBRA"))
            sObra.set_ItemText(ii, 1, ApolloAPI.sx_GetString("O_NAME"))
            ii += 1
            ApolloAPI.sx_Skip(1)
        End While
        ApolloAPI.sx_Close()

        ' Stocks Reservados
        Get_PcfMov_Items()
        xLoadPendentes()

        ' Trim removes padding from the number and name, so "ENC", "  123 " and "X  " give "ENC
        ' 123 - X".
        NicePanel2.HeaderText = mDocName & " " & Trim(mNumber) & " - " & Trim(mForName)

        ' Loading ends by setting the form cursor back to the default arrow.
        Cursor = Cursors.Default
    End Sub
End Class
