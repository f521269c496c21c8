' Shows, for one product, every quote line recorded for it in an item table, with each customer's
' name looked up in a customer table, in a grid under a header naming the product. Load reads the
' product at record number mPointerP2, and Next and Prev move that record number along the index
' picked by mSeqP. All three then call xLoadOrcProd to rebuild the grid. Each handler opens the
' tables it needs and closes them before returning, so the record number and the product code are
' the only state kept between calls. The other buttons open another product dialog, or just close,
' and then dispose this form.
Option Strict Off
Option Explicit On


Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports VB = Microsoft.VisualBasic
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win
Imports Apollo.ApolloAPI


Public Class PCFPRO_Orçamentos
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Columns are added only once, in Load, and xLoadOrcProd only clears rows, so the grid's
    ''' column set stays fixed while the form is open.
    ''' </summary>
    Dim dataTable2 As New DataTable("OrcProduto")
    Dim mProduct As String
    Dim mProdname As String
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub PCFPRO_Orçamentos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dataTable2.Columns.Add("Orçamento")
        dataTable2.Columns.Add("Cliente")
        dataTable2.Columns.Add("Nome")
        dataTable2.Columns.Add("Data")
        dataTable2.Columns.Add("Sit")
        dataTable2.Columns.Add("Quantidade")
        dataTable2.Columns.Add("Preço")
        dataTable2.Columns.Add("Custo")
        dataTable2.Columns.Add("Origem")
        dataTable2.Columns.Add("Desconto")

        ' Positioning is by record number, so no index order is set here.
        XUSE(fPCFPRO, "SHARE")
        sx_Go(mPointerP2)
        mProduct = sx_GetString("P_PRODUCT")
        mProdname = sx_GetString("P_NAME")
        sx_Close()
        If mSmallScreen = True Then Me.WindowState = FormWindowState.Maximized
        xLoadOrcProd()
    End Sub

    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFicha.Click

        Dim xProd As New PCFPRO_Ficha_Produto
        xProd.ShowDialog()
        ' Runs after the modal dialog closes, so this form shuts down as soon as the user leaves
        ' the other screen.
        Dispose()
    End Sub

    Private Sub btnTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrans.Click

        Dim xProd As New PCFPRO_Transacções
        xProd.ShowDialog()
        Dispose()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        XUSE(fPCFPRO, "SHARE")
        ' The order makes Skip follow the same sorting the user chose; any mSeqP other than 1 to 3
        ' sets no order.
        Select Case mSeqP
            Case 1 : sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select
        sx_Go(mPointerP2)
        sx_Skip(1)
        ' Past the last record, the message shows and mPointerP2, the product and the grid stay as
        ' they were.
        If sx_Eof() Then
            sx_Close()
            MsgBox(xLang("Fim do Ficheiro", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        mProduct = sx_GetString("P_PRODUCT")
        mProdname = sx_GetString("P_NAME")
        ' Saves the new position so the next Next or Prev continues from this record.
        mPointerP2 = sx_RecNo()
        sx_Close()
        xLoadOrcProd()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        XUSE(fPCFPRO, "SHARE")
        Select Case mSeqP
            Case 1 : sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select
        sx_Go(mPointerP2)
        sx_Skip(-1)
        ' Before the first record, nothing changes apart from the message.
        If sx_Bof() Then
            sx_Close()
            MsgBox(xLang("Inicio do Ficheiro", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        mProduct = sx_GetString("P_PRODUCT")
        mProdname = sx_GetString("P_NAME")
        mPointerP2 = sx_RecNo()
        sx_Close()
        xLoadOrcProd()
    End Sub


    Function xLoadOrcProd()
        Dim mCustom As String

        dataTable2.Clear()
        Dim mAreaIte = XUSE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE2"))
        Dim mAreaCli = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Select(mAreaIte)
        sx_SetDeleted(True)
        ' The loop relies on index PCFITE2 keeping a product's items together: it stops at end of
        ' file or at the first item whose I_PRODUCT string is not exactly mProduct.
        sx_Seek(mProduct)
        While sx_Eof() = 0 And sx_GetString("I_PRODUCT") = mProduct
            Dim wDesct = sx_GetDouble("I_DESCT")
            Dim wDesct2 = sx_GetDouble("I_DESCT2")
            Dim wDesct3 = sx_GetDouble("I_DESCT3")
            Dim wDesct4 = sx_GetDouble("I_DESCT4")
            Dim mDesct = ""
            ' Nonzero discounts are joined with "+": 10, 0, 5, 0 gives "10.0+5.0"; 0, 5 gives
            ' "5.0".
            If Not wDesct = 0 Then mDesct = Trim(Format(wDesct, "#0.0"))
            If Not wDesct2 = 0 Then mDesct = mDesct & "+" & Trim(Format(wDesct2, "#0.0"))
            If Not wDesct3 = 0 Then mDesct = mDesct & "+" & Trim(Format(wDesct3, "#0.0"))
            If Not wDesct4 = 0 Then mDesct = mDesct & "+" & Trim(Format(wDesct4, "#0.0"))
            If Mid(mDesct, 1, 1) = "+" Then mDesct = Mid(mDesct, 2)
            Dim ROW2 As DataRow = dataTable2.NewRow()
            ROW2("Orçamento") = sx_GetString("I_ORCAM")
            ROW2("Cliente") = sx_GetString("I_CLIENT")
            mCustom = sx_GetString("I_CLIENT")
            ' The customer lookup moves the current area, so the item area is selected again
            ' before its remaining fields are read and before Skip.
            sx_Select(mAreaCli)
            sx_Seek(mCustom)
            ' A client code with no match in the customer table shows "???" instead of a name.
            If sx_Eof() Then
                ROW2("Nome") = "???"
            Else
                ROW2("Nome") = sx_GetString("C_NAME")
            End If

            sx_Select(mAreaIte)
            ROW2("Data") = xx_GetDateString("I_DATE")
            ROW2("Sit") = sx_GetString("I_STATUS")
            ' Every digit placeholder is "#", so a zero quantity appears as an empty cell, while a
            ' zero price or cost shows "0.00".
            ROW2("Quantidade") = Format(sx_GetDouble("I_QUANT"), "###,###,###")
            ROW2("Preço") = Format(sx_GetDouble("I_UNIT"), "###,###,##0.00")
            ROW2("Custo") = Format(sx_GetDouble("I_CUSTO"), "###,###,##0.00")
            ROW2("Origem") = sx_GetString("I_OBS")
            ROW2("Desconto") = mDesct

            dataTable2.Rows.Add(ROW2)
            sx_Skip(1)
        End While
        ' Closes the item and customer tables together after the loop.
        sx_CloseAll()
        GridEncCli.DataSource = dataTable2
        NicePanel1.HeaderText = Trim(mProduct) & " - " & Trim(mProdname)
    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        ' Closes the form without opening any other screen.
        Dispose()
    End Sub
End Class
