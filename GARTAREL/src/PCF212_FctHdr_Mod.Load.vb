' Fills the lookup combos of a document-header form and sets up its exchange-rate field and line
' grid. The currency list is fixed in code. Classes, motives and operators are read one table at a
' time through the Apollo API, and each table is closed before the next is opened. After that,
' document and supplier data are loaded, the header caption is set and the grid is formatted. When
' the currency changes, the exchange-rate field is shown or hidden.
Partial Public Class PCF212_FctHdr_Mod
    Inherits System.Windows.Forms.Form

    Friend WithEvents sPedidoPor As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sMotivo As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sCentro As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sClass As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo

    Private Sub PCF212_FctHdr_Mod_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        xTable.Columns.Add("Linha")
        xTable.Columns.Add("Produto")
        xTable.Columns.Add("Nome")
        xTable.Columns.Add("Quant")
        xTable.Columns.Add("Unit")
        xTable.Columns.Add("Valor")

        sMoeda.AllHeaderCaptions = "Moeda"
        sMoeda.MaxVisible = 4

        ' The four codes are added in order, and the first one, EUR, becomes the default
        ' selection.
        Dim xMoeda(4) As String
        xMoeda(0) = "EUR"
        xMoeda(1) = "USD"
        xMoeda(2) = "LIB"
        xMoeda(3) = "KZ "
        For i As Integer = 0 To 3
            sMoeda.AddRow()
            sMoeda.set_ItemText(i, 0, xMoeda(i))
        Next
        sMoeda.EditText = xMoeda(0)

        DranovikX.XUSE(Dranovik1.fPCFXPP, "SHARE")

        ' The filter keeps only records whose C_GRUPO is C, so the record count and the loop below
        ' cover just those classes.
        Apollo.ApolloAPI.sx_SetFilter("C_GRUPO = 'C'")
        Apollo.ApolloAPI.sx_GoTop()
        sClass.AllHeaderCaptions = "Cod;Classe"
        Dim xRecCount As Object = Apollo.ApolloAPI.sx_RecCount()
        sClass.MaxVisible = xRecCount
        Apollo.ApolloAPI.sx_GoTop()
        Dim xIdx As Object = 0
        Do While Apollo.ApolloAPI.sx_Eof = 0
            sClass.AddRow()
            sClass.set_ItemText(xIdx, 0, Apollo.ApolloAPI.sx_GetString("C_CLASSE"))
            sClass.set_ItemText(xIdx, 1, Apollo.ApolloAPI.sx_GetString("C_DESCR"))
            xIdx += 1
            Apollo.ApolloAPI.sx_Skip(1)
        Loop
        Apollo.ApolloAPI.sx_Close()

        DranovikX.XUSE(Dranovik1.fPCFTAB, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFTAB1"))
        sMotivo.AllHeaderCaptions = "Cod;Motivo"
        xIdx = 0
        ' Under the PCFTAB1 order the seek goes to the M entries. The loop stops at the first
        ' record whose T_TABELA is not M, or at end of file, so only that block becomes motives.
        Apollo.ApolloAPI.sx_Seek("M")
        Do While Apollo.ApolloAPI.sx_GetString("T_TABELA") = "M" And Apollo.ApolloAPI.sx_Eof() = 0
            sMotivo.AddRow()
            sMotivo.set_ItemText(xIdx, 0, Apollo.ApolloAPI.sx_GetString("T_CODE"))
            sMotivo.set_ItemText(xIdx, 1, Apollo.ApolloAPI.sx_GetString("T_DESCR"))
            xIdx += 1
            Apollo.ApolloAPI.sx_Skip(1)
        Loop
        Apollo.ApolloAPI.sx_Close()
        ' The visible row count equals the number of motives added, so an empty block gives zero.
        sMotivo.MaxVisible = xIdx

        DranovikX.XUSE(Dranovik1.fPCFOPE, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFOPE"))
        sPedidoPor.AllHeaderCaptions = "Cod;Operador"
        sVend.AllHeaderCaptions = "Cod;Operador"
        ' Both operator combos share one index, so row i holds the same operator in each.
        xIdx = 0
        Apollo.ApolloAPI.sx_GoTop()
        Do While Apollo.ApolloAPI.sx_Eof = 0
            sPedidoPor.AddRow()
            sPedidoPor.set_ItemText(xIdx, 0, Apollo.ApolloAPI.sx_GetString("O_OPER"))
            sPedidoPor.set_ItemText(xIdx, 1, Apollo.ApolloAPI.sx_GetString("O_NAME"))
            sVend.AddRow()
            sVend.set_ItemText(xIdx, 0, Apollo.ApolloAPI.sx_GetString("O_OPER"))
            sVend.set_ItemText(xIdx, 1, Apollo.ApolloAPI.sx_GetString("O_NAME"))
            xIdx += 1
            Apollo.ApolloAPI.sx_Skip(1)
        Loop
        Apollo.ApolloAPI.sx_Close()
        sPedidoPor.MaxVisible = xIdx
        sVend.MaxVisible = xIdx

        sCambio.NumberDetectRegionalOptions = False
        sCambio.NumberDigitGroupingSymbol = "~"
        sCambio.NumberDecimalSymbol = mDecSym
        sCambio.NumberDigitGroupingSymbol = mDecSep
        ' The exchange rate uses the module's decimal symbols instead of the regional settings and
        ' shows five decimals.
        sCambio.NumberOfDecimalDigits = 5

        xLoadDocumentData()
        xLoadSupplierData()

        xDefineDocName(mDocTp)
        ' The header is read from mDocName after xDefineDocName has run for mDocTp.
        NicePanel2.HeaderText = mDocName

        xProtect()

        Grid1.AllowEditing = False
        Grid1.ShowCursor = False
        Grid1.ExtendLastCol = True
        ' Grid columns 4 to 6 are right-aligned in both their data cells and their fixed header
        ' cells.
        Grid1.Cols(4).TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.RightCenter
        Grid1.Cols(5).TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.RightCenter
        Grid1.Cols(6).TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.RightCenter
        Grid1.Cols(4).TextAlignFixed = C1.Win.C1FlexGrid.TextAlignEnum.RightCenter
        Grid1.Cols(5).TextAlignFixed = C1.Win.C1FlexGrid.TextAlignEnum.RightCenter
        Grid1.Cols(6).TextAlignFixed = C1.Win.C1FlexGrid.TextAlignEnum.RightCenter

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub sMoeda_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' For EUR the rate is hidden and forced to 1.0. Any other currency shows the rate field
        ' and keeps its current value.
        If sMoeda.Text = "EUR" Then
            sCambio.Visible = False
            lblCambio.Visible = False
            sCambio.Text = 1.0
        Else
            sCambio.Visible = True
            lblCambio.Visible = True
        End If

    End Sub

End Class
