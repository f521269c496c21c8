' Sets up Grid1 on the billing review form as a read-only table with one header row, 28 columns,
' captions, alignments and display formats, and a dark red frozen header. The function can be
' called again to reset the grid, because it drops every row below the header before redrawing the
' captions. Column positions fixed here are the indices other code must use when filling or
' reading cells.
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports System.Data.OleDb

Partial Public Class PCFMAP_156_RevisãoFaturação
    Inherits System.Windows.Forms.Form

    'Preenche o Grid com os Nomes das Colunas
    Public Function xGridHeaders()
        ' Twenty-eight columns give indices 0 to 27; captions start at 1, so column 0 gets no
        ' header text.
        Grid1.Cols.Count = 28
        ' A count of 1 discards every row below the header, so each call empties the grid.
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 22

        ' With editing off and sorting disabled, row order and values change only through code.
        Grid1.AllowEditing = False

        Grid1.AllowSorting = AllowSortingEnum.None
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Both
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.ShowCursor = False

        ' ExtendLastCol stretches column 27 ("Preço 3") across any leftover width.
        Grid1.ExtendLastCol = True
        Grid1.AutoResize = True


        Grid1(0, 1) = "Grupo"
        Grid1(0, 2) = "Produto"
        Grid1(0, 3) = "Nome"
        Grid1(0, 4) = "Articulo"
        Grid1(0, 5) = "Nombre"
        Grid1(0, 6) = "Doc"
        Grid1(0, 7) = "Cliente"
        Grid1(0, 8) = "Nome Cliente"
        Grid1(0, 9) = "Rapel"
        Grid1(0, 10) = "Numero Doc"
        Grid1(0, 11) = "Data"
        Grid1(0, 12) = "Região"
        Grid1(0, 13) = "Quant"
        Grid1(0, 14) = "Peso"
        Grid1(0, 15) = "Liquido"
        Grid1(0, 16) = "Eur/Kg"
        Grid1(0, 17) = "Eur/Km"
        Grid1(0, 18) = "Prc NRP"
        Grid1(0, 19) = "Min GDist"
        Grid1(0, 20) = "NRP vs GD"
        Grid1(0, 21) = "Total Faturado"
        Grid1(0, 22) = "Total NRP"
        Me.Grid1(0, 23) = "Kg CU contnd/Km"
        Me.Grid1(0, 24) = "Kgs CU"
        Me.Grid1(0, 25) = "Preço €/Kg"
        Me.Grid1(0, 26) = "Preço 2"
        Me.Grid1(0, 27) = "Preço 3"

        Grid1.Cols(1).TextAlign = TextAlignEnum.CenterCenter
        Grid1.Cols(2).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(3).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(4).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(5).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(6).TextAlign = TextAlignEnum.CenterCenter
        Grid1.Cols(7).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(8).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(9).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(10).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(11).TextAlign = TextAlignEnum.CenterCenter
        Grid1.Cols(12).TextAlign = TextAlignEnum.CenterCenter
        Grid1.Cols(13).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(14).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(15).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(16).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(17).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(18).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(19).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(20).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(21).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(22).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(23).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(24).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(25).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(26).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(27).TextAlign = TextAlignEnum.RightCenter

        ' Formats change only how values are shown, not what is stored; columns 12 and 20 get no
        ' format and display their values unformatted.
        Grid1.Cols(11).Format = "dd/MM/yyyy"
        Grid1.Cols(13).Format = "###,##0"
        Grid1.Cols(14).Format = "###,##0.000"
        ' The euro sign is literal text in the pattern; 1234.5 shows as €1,234.50, with group and
        ' decimal marks taken from the current culture.
        Grid1.Cols(15).Format = "€###,##0.00"
        Grid1.Cols(16).Format = "€###,##0.00"
        Grid1.Cols(17).Format = "€###,##0.00"
        Grid1.Cols(18).Format = "€###,##0.00"
        Grid1.Cols(19).Format = "€###,##0.00"
        Grid1.Cols(21).Format = "€###,##0.00"
        Grid1.Cols(22).Format = "€###,##0.00"
        Me.Grid1.Cols(23).Format = "###,##0.00"
        Me.Grid1.Cols(24).Format = "###,##0.00"
        Me.Grid1.Cols(25).Format = "€###,##0.00"
        Me.Grid1.Cols(26).Format = "€###,##0.00"
        Me.Grid1.Cols(27).Format = "€###,##0.00"

        ' Subtotal0 is a named style shared by the whole grid, so these colours also apply to any
        ' row that uses that style. Because the variable is typed Object, the property sets below
        ' are resolved at run time.
        Dim estilo As Object = Grid1.Styles(CellStyleEnum.Subtotal0)
        estilo.BackColor = Color.DarkRed
        estilo.ForeColor = Color.White
        estilo.Font = New Font(Me.Font, FontStyle.Bold)
        Grid1.Rows(0).Style = estilo
        ' Freezing row 0 keeps the captions visible while the rows scroll vertically.
        Grid1.Rows.Frozen = 1
    End Function

End Class
