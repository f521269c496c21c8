' Lets the user build a composite product, called an activity, from up to five component products
' and save it. Load defines the DT2 schema and fills the group and unit pickers. A search button
' sets mFilter and calls xOpenProd, which checks the typed code and then calls xShowProducts to
' fill DT2 and bind it to Grid2. Dragging a grid row onto NicePanel2 copies it into the first
' empty component slot and recomputes the sale and cost totals. Save writes one PCFEDI line per
' filled slot, creates or updates the PCFPRO product, and appends a PCFEDP header.
Imports Apollo.ApolloConst
Imports VFPToolkitNET.VFPToolkit
Imports Apollo.ApolloAPI
Imports C1.C1Excel
Imports FarPoint.Excel
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports C1.Win.C1FlexGrid
Imports System.Drawing.Color
Imports Apollo.ApolloGUIGeneral
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.oledb
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Documents.Excel
Imports System.Net.Mail

Public Class PCFR55_Actividade_Rapida
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In-memory table behind Grid2. Load adds its columns, and each search clears and refills it.
    ''' Its Recno column keeps each product's record number.
    ''' </summary>
    Private DT2 As DataTable = New DataTable("Produtos")
    Private mLoadingGrid As Boolean
    Private w_file As String
    Private mTotal As Double
    Private mTraFunction As String
    Private mGridActiva As String
    ''' <summary>
    ''' Set from the Recno cell of the active grid row while a drag is in progress.
    ''' </summary>
    Private mRecNo As Double
    Private NumRowsLocal As Integer = 0
    ''' <summary>
    ''' Holds the trimmed search text after xOpenProd. xShowProducts then overwrites it with the
    ''' prefix of the current record's key, which the scan loop compares against.
    ''' </summary>
    Private mControlField As String
    ''' <summary>
    ''' Kept True until Load ends, so quantity Change events raised while the form is being set up
    ''' do not recompute the totals.
    ''' </summary>
    Private mLoading As String = True

    Private Sub PCFR55_Actividade_Rapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim column As DataColumn
        column = New DataColumn("Produto", GetType(System.String))
        column.MaxLength = 16
        DT2.Columns.Add(column)

        column = New DataColumn("Nome", GetType(System.String))
        column.MaxLength = 35
        DT2.Columns.Add(column)

        column = New DataColumn("Stock", GetType(System.Double))
        DT2.Columns.Add(column)

        column = New DataColumn("Preço1", GetType(System.Double))
        DT2.Columns.Add(column)

        column = New DataColumn("Preço2", GetType(System.Double))
        DT2.Columns.Add(column)

        column = New DataColumn("Preço3", GetType(System.Double))
        DT2.Columns.Add(column)

        column = New DataColumn("Preço4", GetType(System.Double))
        DT2.Columns.Add(column)

        column = New DataColumn("Preço5", GetType(System.Double))
        DT2.Columns.Add(column)

        column = New DataColumn("Preço6", GetType(System.Double))
        DT2.Columns.Add(column)

        column = New DataColumn("Custo", GetType(System.Double))
        DT2.Columns.Add(column)

        column = New DataColumn("Recno", GetType(System.Int32))
        DT2.Columns.Add(column)

        ' These widths refer to columns by name, so the names must match the DT2 columns added
        ' above.
        Grid2.DisplayLayout.Bands(0).Columns("Produto").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Nome").Width = 260
        Grid2.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid2.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço2").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço3").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço4").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço5").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço6").Width = 70

        Dim I As Object

        ' Fills the group picker from the PCFTAB rows whose T_TABELA is "G". After seeking "G" in
        ' the PCFTAB1 order, the loop stops at the first row of another table or at end of file.
        ' Each row shows T_CODE and T_DESCR.
        XUSE(Dranovik1.fPCFTAB, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFTAB1"))
        sGrupo.AllHeaderCaptions = "Cod;Tipo de Actividade"
        sGrupo.MaxVisible = 7
        Call sx_Seek("G")
        I = 0
        Do While sx_GetString("T_TABELA") = "G" And sx_Eof() = 0
            sGrupo.AddRow()
            sGrupo.set_ItemText(I, 0, sx_GetString("T_CODE"))
            sGrupo.set_ItemText(I, 1, sx_GetString("T_DESCR"))
            I = I + 1
            sx_Skip(1)
        Loop
        sx_Close()

        sUn.AllHeaderCaptions = "Unidades"
        sUn.MaxVisible = 5
        ' Eleven fixed unit codes, indexes 0 to 10. Entry 0 is blank and is the default, so a
        ' product saved without choosing a unit gets the blank unit.
        Dim UN(10) As String

        UN(0) = "   "
        UN(1) = "Mts"
        UN(2) = "Km "
        UN(3) = "Lts"
        UN(4) = "Hrs"
        UN(5) = "Mt2"
        UN(6) = "Mt3"
        UN(7) = "Ton"
        UN(8) = "Un "
        UN(9) = "Vg "
        UN(10) = "Cj "
        Dim J As Integer
        For J = 0 To 10
            sUn.AddRow()
            sUn.set_ItemText(J, 0, UN(J))
        Next J
        sUn.EditText = UN(0)

        ' Every product code box is capped at mProdlen, which matches the exact-length check in
        ' btnSaveActivity_Click.
        sProd.MaxLength = mProdlen
        sC1.MaxLength = mProdlen
        sC2.MaxLength = mProdlen
        sC3.MaxLength = mProdlen
        sC4.MaxLength = mProdlen
        sC5.MaxLength = mProdlen
        ' Quantities, prices and totals are numeric boxes (their ActiveX state made them so): blank reads as 0.
        For Each zBox As AxPOWEREDITLib.AxPowerEdit In {sQ1, sQ2, sQ3, sQ4, sQ5, sP1, sP2, sP3, sP4, sP5, sU1, sU2, sU3, sU4, sU5, sVendaTot, sCustoTot}
            zBox.NumberOfDecimalDigits = mDec
        Next
        ' From here on, quantity edits recompute the totals.
        mLoading = False

    End Sub

    Private Sub btnCancelModPrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelModPrc.Click
        ' Closes the form and discards any components still in the slots.
        Dispose()

    End Sub

    Private Sub btnFam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFam.Click
        ' The three search buttons differ only in the mode they store in mFilter, which
        ' xShowProducts reads later.
        mFilter = "Fam"
        xOpenProd(mFilter)

    End Sub

    Private Sub btnNom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNom.Click
        mFilter = "Nom"
        xOpenProd(mFilter)

    End Sub

    Private Sub btnGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        mFilter = "Gen"
        xOpenProd(mFilter)

    End Sub

    ''' <summary>
    ''' Checks the search text and the index that the chosen mode uses, then hands off to
    ''' xShowProducts. For "Fam" it seeks by product code (PCFPRO1) and for "Gen" by generic
    ''' reference (PCFPRO4). If the seek ends at end of file, it closes the table and reports that
    ''' nothing was found. "Nom" does no seek here, because the name match is a substring filter
    ''' applied in xShowProducts.
    ''' </summary>
    Public Function xOpenProd(ByVal MyTypeSearch)

        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um Código", MsgBoxStyle.Exclamation)
            sProduct.Focus()
            Exit Function
        End If

        DT2.Clear()

        Dim lSize
        lSize = Len(Trim(sProduct.Text))
        Call XUSE(fPCFPRO, "SHARE")

        Select Case MyTypeSearch
            Case "Fam"
                Call sx_SetOrder(sx_TagArea("PCFPRO1"))
                Call sx_Seek(Trim(sProduct.Text))
                If sx_Eof() = True Then
                    Call sx_Close()
                    MsgBox("Não existem produtos para essa família/produto", MsgBoxStyle.Information)
                    Exit Function
                End If
            Case "Gen"
                Call sx_SetOrder(sx_TagArea("PCFPRO4"))
                Call sx_Seek(Trim(sProduct.Text))
                If sx_Eof() = True Then
                    Call sx_Close()
                    MsgBox("Não existem produtos para essa referência genérica", MsgBoxStyle.Information)
                    Exit Function
                End If
            Case "Nom"
                Call sx_SetOrder(sx_TagArea("PCFPRO2"))
                'Como a pesquisa tem de ser por palavras-chaves
        End Select
        ' Only reached when a search will go ahead. The table is closed here because xShowProducts
        ' opens it again itself.
        mControlField = Trim(sProduct.Text)

        Call sx_Close()

        Call xShowProducts()

    End Function

    ''' <summary>
    ''' Refills DT2 from PCFPRO for the mode in mFilter. "Nom" keeps every record whose name
    ''' contains the search text. "Fam" and "Gen" keep the run of records whose key starts with the
    ''' typed code.
    ''' </summary>
    Public Function xShowProducts()

        Dim mRowNumber
        Dim mProduto, mName, mPr1, mPr2, mPr3, mPr4, mPr5, mPr6
        Dim lsize
        Dim row As DataRow
        DT2.Clear()

        Call XUSE(fPCFPRO, "SHARE")

        If mFilter = "Nom" Then
            Call sx_SetOrder(sx_TagArea("PCFPRO2"))
            ' Apostrophes are removed so they cannot end the quoted literal; a search for O'Neil
            ' becomes AT('ONeil',P_NAME)<>0. This replaces the "Nom" value in mFilter with the
            ' filter expression itself.
            mFilter = "AT('" + Replace(mControlField, "'", "") + "',P_NAME)<>0"
            Call sx_SetFilter(mFilter)
            Call sx_GoTop()
            mRowNumber = 0
            ' mRowNumber only marks whether any row passed the filter, so the no-match message can
            ' be shown.
            While Not sx_Eof()
                row = DT2.NewRow()
                mProduto = sx_GetString("P_PRODUCT")
                mName = sx_GetString("P_NAME")
                mPr1 = sx_GetDouble("P_VEN1E")
                mPr2 = sx_GetDouble("P_VEN2E")
                mPr3 = sx_GetDouble("P_VEN3E")
                mPr4 = sx_GetDouble("P_VEN4E")
                mPr5 = sx_GetDouble("P_VEN5E")
                mPr6 = sx_GetDouble("P_VEN6E")
                row("Produto") = Trim(sx_GetString("P_PRODUCT"))
                row("Nome") = Trim(sx_GetString("P_NAME"))
                ' Stock is the opening stock plus the moved quantity; for example, P_STK_INI 10
                ' and P_STK_QUA 5 show as 15.
                row("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
                row("Preço1") = mPr1
                row("Preço2") = mPr2
                row("Preço3") = mPr3
                row("Preço4") = mPr4
                row("Preço5") = mPr5
                row("Preço6") = mPr6
                row("Custo") = sx_GetDouble("P_CUSTO")
                row("Recno") = sx_RecNo()
                DT2.Rows.Add(row)
                mRowNumber = 1
                sx_Skip(1)
            End While
            If mRowNumber = 0 Then
                sx_Close()
                MsgBox("Não existem produtos para esse nome", MsgBoxStyle.Information)
                Exit Function
            End If
            ' Skips the prefix scan below, which applies only to "Fam" and "Gen".
            GoTo MostraBrowse
        End If

        Select Case mFilter
            Case "Fam"
                Call sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                Call sx_SetOrder(sx_TagArea("PCFPRO4"))
        End Select

        Call sx_Seek(Trim(sProduct.Text))
        ' lSize is the length of the typed code. Each record's key is cut to that length before
        ' comparing, which makes this a prefix match.
        lSize = Len(Trim(sProduct.Text))
        Select Case mFilter
            Case "Fam"
                mControlField = Mid(sx_GetString("P_PRODUCT"), 1, lSize)
            Case "Gen"
                mControlField = Mid(sx_GetString("P_REF_GEN"), 1, lSize)
        End Select

        ' With "AB" typed, keys AB01 and AB02 are added and the scan stops at AC01, because its
        ' first two characters differ. The next key is only read when not at end of file, and the
        ' Eof test ends the loop at the last record.
        While mControlField = Trim(sProduct.Text) And Not sx_Eof()
            row = DT2.NewRow()
            mProduto = sx_GetString("P_PRODUCT")
            mName = sx_GetString("P_NAME")
            mPr1 = sx_GetDouble("P_VEN1E")
            mPr2 = sx_GetDouble("P_VEN2E")
            mPr3 = sx_GetDouble("P_VEN3E")
            mPr4 = sx_GetDouble("P_VEN4E")
            mPr5 = sx_GetDouble("P_VEN5E")
            mPr6 = sx_GetDouble("P_VEN6E")
            row("Produto") = Trim(sx_GetString("P_PRODUCT"))
            row("Nome") = Trim(sx_GetString("P_NAME"))
            row("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            row("Preço1") = mPr1
            row("Preço2") = mPr2
            row("Preço3") = mPr3
            row("Preço4") = mPr4
            row("Preço5") = mPr5
            row("Preço6") = mPr6
            row("Custo") = sx_GetDouble("P_CUSTO")
            row("Recno") = sx_RecNo()
            DT2.Rows.Add(row)
            sx_Skip(1)
            If Not sx_Eof Then
                Select Case mFilter
                    Case "Fam"
                        mControlField = Mid(sx_GetString("P_PRODUCT"), 1, lSize)
                    Case "Gen"
                        mControlField = Mid(sx_GetString("P_REF_GEN"), 1, lSize)
                End Select
            End If
        End While

' Both search paths arrive here with the table still open. The first row is made active and
' selected so that a drag can start at once.
MostraBrowse:
        sx_Close()

        Grid2.DataSource = DT2
        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = LightSteelBlue
        Grid2.Focus()
        If Grid2.Rows.Count > 0 Then
            Grid2.ActiveRow = Me.Grid2.Rows(0)
            Grid2.Rows(0).Selected = True
        End If

    End Function

    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout
        ' SingleAutoDrag lets the user drag one selected row with the mouse, which raises
        ' SelectionDrag below.
        e.Layout.Override.SelectTypeRow = SelectType.SingleAutoDrag
        grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = LightSteelBlue
    End Sub

    ''' <summary>
    ''' The selected cells are the drag payload, but NicePanel2_DragDrop never reads that data; it
    ''' takes the product from Grid2.ActiveRow instead. DoDragDrop returns only after the drop ends,
    ''' so mRecNo is set after DragDrop has run.
    ''' </summary>
    Private Sub Grid2_SelectionDrag(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid2.SelectionDrag
        'To UltraWinGrid SelectionDrag Event is to make drag on right area and drop on right area

        Grid2.DoDragDrop(Grid2.Selected.Cells, DragDropEffects.Copy)

        Dim indice = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(indice).Cells("Recno").Text

    End Sub

    Private Sub NicePanel2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel2.DragOver
        ' Without the Copy effect the panel would refuse the drop and DragDrop would never fire.
        e.Effect = DragDropEffects.Copy
        Dim indice = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(indice).Cells("Recno").Text
    End Sub

    ''' <summary>
    ''' Copies the active grid row into the first slot whose code is blank after trimming, with
    ''' quantity 1. When all five slots are filled, it shows a message and adds nothing, but the
    ''' totals are still recomputed.
    ''' </summary>
    Private Sub NicePanel2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel2.DragDrop

        Dim indice = Grid2.ActiveRow.Index
        Dim mProduto = Grid2.Rows(indice).Cells("Produto").Text
        Dim mName = Grid2.Rows(indice).Cells("Nome").Text
        Dim mPR1, mPR2

        ' For one hard-coded mContrib value, the sale and cost prices come from Preço6 and Preço3;
        ' otherwise from Preço1 and Custo. btnSaveActivity_Click writes the totals back to the
        ' matching price fields.
        If mContrib = "501330704" Then
            mPR1 = Grid2.Rows(indice).Cells("Preço6").Text
            mPR2 = Grid2.Rows(indice).Cells("Preço3").Text
        Else
            mPR1 = Grid2.Rows(indice).Cells("Preço1").Text
            mPR2 = Grid2.Rows(indice).Cells("Custo").Text
        End If

        If Trim(sC1.Text) = "" Then
            sC1.Text = mProduto
            sQ1.Text = 1
            sN1.Text = mName
            sP1.Text = mPR1
            sU1.Text = mPR2
        ElseIf Trim(sC2.Text) = "" Then
            sC2.Text = mProduto
            sQ2.Text = 1
            sN2.Text = mName
            sP2.Text = mPR1
            sU2.Text = mPR2
        ElseIf Trim(sC3.Text) = "" Then
            sC3.Text = mProduto
            sQ3.Text = 1
            sN3.Text = mName
            sP3.Text = mPR1
            sU3.Text = mPR2
        ElseIf Trim(sC4.Text) = "" Then
            sC4.Text = mProduto
            sQ4.Text = 1
            sN4.Text = mName
            sP4.Text = mPR1
            sU4.Text = mPR2
        ElseIf Trim(sC5.Text) = "" Then
            sC5.Text = mProduto
            sQ5.Text = 1
            sN5.Text = mName
            sP5.Text = mPR1
            sU5.Text = mPR2
        Else
            MsgBox("Número máximo de componentes foi atingido", MsgBoxStyle.Exclamation)
        End If

        ' Each total is the sum of price times quantity over the five slots. For example, 10 × 2
        ' in slot 1 plus 5 × 1 in slot 2, with the other slots empty, gives 25. The text is
        ' converted implicitly to numbers for the multiplication.
        sVendaTot.Text = sP1.Text * sQ1.Text + sP2.Text * sQ2.Text + sP3.Text _
        * sQ3.Text + sP4.Text * sQ4.Text + sP5.Text * sQ5.Text
        sCustoTot.Text = sU1.Text * sQ1.Text + sU2.Text * sQ2.Text + sU3.Text _
        * sQ3.Text + sU4.Text * sQ4.Text + sU5.Text * sQ5.Text

    End Sub

    ''' <summary>
    ''' Handles all five quantity boxes. Edits to price or cost boxes do not trigger a
    ''' recomputation; only quantity changes and drops do.
    ''' </summary>
    Private Sub sQ1_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sQ1.Change, sQ2.Change, sQ3.Change, sQ4.Change, sQ5.Change
        If Not CBool(mLoading) Then
            sVendaTot.Text = sP1.Text * sQ1.Text + sP2.Text * sQ2.Text + sP3.Text _
            * sQ3.Text + sP4.Text * sQ4.Text + sP5.Text * sQ5.Text
            sCustoTot.Text = sU1.Text * sQ1.Text + sU2.Text * sQ2.Text + sU3.Text _
            * sQ3.Text + sU4.Text * sQ4.Text + sU5.Text * sQ5.Text
        End If

    End Sub

    ''' <summary>
    ''' Each checked slot is removed by shifting every later slot up one place and clearing slot 5.
    ''' The codes are cleared with spaces, which trim to blank, so the slot counts as empty for
    ''' drops and saving. The boxes are checked in order 1 to 5, and each shift happens before the
    ''' next box is checked, while the checkboxes themselves stay in place. So checking boxes 1 and
    ''' 2 together removes the components that were first in slots 1 and 3.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        If cb1.Checked = True Then
            sC1.Text = sC2.Text
            sQ1.Text = sQ2.Text
            sN1.Text = sN2.Text
            sP1.Text = sP2.Text
            sU1.Text = sU2.Text
            sC2.Text = sC3.Text
            sQ2.Text = sQ3.Text
            sN2.Text = sN3.Text
            sP2.Text = sP3.Text
            sU2.Text = sU3.Text
            sC3.Text = sC4.Text
            sQ3.Text = sQ4.Text
            sN3.Text = sN4.Text
            sP3.Text = sP4.Text
            sU3.Text = sU4.Text
            sC4.Text = sC5.Text
            sQ4.Text = sQ5.Text
            sN4.Text = sN5.Text
            sP4.Text = sP5.Text
            sU4.Text = sU5.Text
            sC5.Text = Space(16)
            sQ5.Text = 0
            sN5.Text = Space(40)
            sP5.Text = 0
            sU5.Text = 0
            cb1.Checked = False
        End If

        If cb2.Checked = True Then
            sC2.Text = sC3.Text
            sQ2.Text = sQ3.Text
            sN2.Text = sN3.Text
            sP2.Text = sP3.Text
            sU2.Text = sU3.Text
            sC3.Text = sC4.Text
            sQ3.Text = sQ4.Text
            sN3.Text = sN4.Text
            sP3.Text = sP4.Text
            sU3.Text = sU4.Text
            sC4.Text = sC5.Text
            sQ4.Text = sQ5.Text
            sN4.Text = sN5.Text
            sP4.Text = sP5.Text
            sU4.Text = sU5.Text
            sC5.Text = Space(16)
            sQ5.Text = 0
            sN5.Text = Space(40)
            sP5.Text = 0
            sU5.Text = 0
            cb2.Checked = False
        End If

        If cb3.Checked = True Then
            sC3.Text = sC4.Text
            sQ3.Text = sQ4.Text
            sN3.Text = sN4.Text
            sP3.Text = sP4.Text
            sU3.Text = sU4.Text
            sC4.Text = sC5.Text
            sQ4.Text = sQ5.Text
            sN4.Text = sN5.Text
            sP4.Text = sP5.Text
            sU4.Text = sU5.Text
            sC5.Text = Space(16)
            sQ5.Text = 0
            sN5.Text = Space(40)
            sP5.Text = 0
            sU5.Text = 0
            cb3.Checked = False
        End If

        If cb4.Checked = True Then
            sC4.Text = sC5.Text
            sQ4.Text = sQ5.Text
            sN4.Text = sN5.Text
            sP4.Text = sP5.Text
            sU4.Text = sU5.Text
            sC5.Text = Space(16)
            sQ5.Text = 0
            sN5.Text = Space(40)
            sP5.Text = 0
            sU5.Text = 0
            cb4.Checked = False
        End If

        ' Slot 5 has nothing after it to shift, so it is only cleared.
        If cb5.Checked = True Then
            sC5.Text = Space(16)
            sQ5.Text = 0
            sN5.Text = Space(40)
            sP5.Text = 0
            sU5.Text = 0
            cb5.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Saves the activity in this order: validation, product lookup, duplicate-structure check,
    ''' component lines, product record, structure header. The only check done before any write is
    ''' that the code is not already in PCFEDP.
    ''' </summary>
    Private Sub btnSaveActivity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveActivity.Click

        If Trim(sProd.Text) = "" Then
            MsgBox("Falta indicar qual o produto composto / actividade que se pretende definir", MsgBoxStyle.Exclamation)
            sProd.Focus()
            Exit Sub
        End If

        ' The code must be exactly mProdlen characters after trimming. If mProdlen were 8, "ABC"
        ' would be rejected.
        If Len(Trim(sProd.Text)) <> mProdlen Then
            MsgBox("Comprimento do código de produto da Actividade tem de ser " + Str(mProdlen), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If Trim(sName.Text) = "" Then
            MsgBox("Falta o nome da Actividade / Produto Composto", MsgBoxStyle.Exclamation)
            sName.Focus()
            Exit Sub
        End If

        If Trim(sC1.Text) = "" Then
            MsgBox("Pelo menos um produto tem de fazer parte da Actividade / Produto Composto", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim mProdExists
        Dim mRecNoProdExists

        ' Finds out whether the activity code already exists as a product, and remembers its
        ' record number so the product can be updated later without seeking again.
        Call XUSE(fPCFPRO, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFPRO1"))
        Call sx_Seek(sProd.Text)
        If sx_Eof() = 0 Then
            mProdExists = True
            mRecNoProdExists = sx_RecNo()
        Else
            mProdExists = False
        End If
        Call sx_Close()

        'Verificar se já existe cód. actividade
        Call XUSE(fPCFEDP, "RW")
        ' An activity code already in PCFEDP stops the save before anything is written.
        Call sx_SetOrder(sx_TagArea("PCFEDP1"))
        Call sx_Seek(sProd.Text)
        If sx_Eof() = 0 Then
            MsgBox("Actividade já existe na lista de Estruturas. Não pode ser adicionada novamente.", MsgBoxStyle.Critical)
            Call sx_Close()
            Exit Sub
        End If
        Call sx_Close()

        ' Appends one structure line per slot with a non-blank code, all at level "1", with that
        ' slot's quantity, unit price and cost. Each line is locked, committed and unlocked on its
        ' own.
        Call XUSE(fPCFEDI, "RW")

        If Trim(sC1.Text) <> "" Then
            Call sx_AppendBlank()
            Call sx_Rlock(sx_RecNo())
            Call sx_PutString("I_ESTRUCT", sProd.Text)
            Call sx_PutString("I_NIVEL", "1")
            Call sx_PutString("I_PROD1", sC1.Text)
            Call sx_PutDouble("I_QUANT", sQ1.Text)
            Call sx_PutDouble("I_UNIT", sP1.Text)
            Call sx_PutDouble("I_CUSTO", sU1.Text)
            Call sx_PutDateString("I_DATE1", Today.ToShortDateString)
            Call sx_PutString("I_TIME1", Now.ToLongTimeString)
            Call sx_Commit()
            Call sx_Unlock(sx_RecNo())
        End If

        If Trim(sC2.Text) <> "" Then
            Call sx_AppendBlank()
            Call sx_Rlock(sx_RecNo())
            Call sx_PutString("I_ESTRUCT", sProd.Text)
            Call sx_PutString("I_NIVEL", "1")
            Call sx_PutString("I_PROD1", sC2.Text)
            Call sx_PutDouble("I_QUANT", sQ2.Text)
            Call sx_PutDouble("I_UNIT", sP2.Text)
            Call sx_PutDouble("I_CUSTO", sU2.Text)
            Call sx_PutDateString("I_DATE1", Today.ToShortDateString)
            Call sx_PutString("I_TIME1", Now.ToLongTimeString)
            Call sx_Commit()
            Call sx_Unlock(sx_RecNo())
        End If

        If Trim(sC3.Text) <> "" Then
            Call sx_AppendBlank()
            Call sx_Rlock(sx_RecNo())
            Call sx_PutString("I_ESTRUCT", sProd.Text)
            Call sx_PutString("I_NIVEL", "1")
            Call sx_PutString("I_PROD1", sC3.Text)
            Call sx_PutDouble("I_QUANT", sQ3.Text)
            Call sx_PutDouble("I_UNIT", sP3.Text)
            Call sx_PutDouble("I_CUSTO", sU3.Text)
            Call sx_PutDateString("I_DATE1", Today.ToShortDateString)
            Call sx_PutString("I_TIME1", Now.ToLongTimeString)
            Call sx_Commit()
            Call sx_Unlock(sx_RecNo())
        End If

        If Trim(sC4.Text) <> "" Then
            Call sx_AppendBlank()
            Call sx_Rlock(sx_RecNo())
            Call sx_PutString("I_ESTRUCT", sProd.Text)
            Call sx_PutString("I_NIVEL", "1")
            Call sx_PutString("I_PROD1", sC4.Text)
            Call sx_PutDouble("I_QUANT", sQ4.Text)
            Call sx_PutDouble("I_UNIT", sP4.Text)
            Call sx_PutDouble("I_CUSTO", sU4.Text)
            Call sx_PutDateString("I_DATE1", Today.ToShortDateString)
            Call sx_PutString("I_TIME1", Now.ToLongTimeString)
            Call sx_Commit()
            Call sx_Unlock(sx_RecNo())
        End If

        If Trim(sC5.Text) <> "" Then
            Call sx_AppendBlank()
            Call sx_Rlock(sx_RecNo())
            Call sx_PutString("I_ESTRUCT", sProd.Text)
            Call sx_PutString("I_NIVEL", "1")
            Call sx_PutString("I_PROD1", sC5.Text)
            Call sx_PutDouble("I_QUANT", sQ5.Text)
            Call sx_PutDouble("I_UNIT", sP5.Text)
            Call sx_PutDouble("I_CUSTO", sU5.Text)
            Call sx_PutDateString("I_DATE1", Today.ToShortDateString)
            Call sx_PutString("I_TIME1", Now.ToLongTimeString)
            Call sx_Commit()
            Call sx_Unlock(sx_RecNo())
        End If

        ' Closes PCFEDI so that PCFPRO can be opened read-write next.
        Call sx_CloseAll()

        If mProdExists = False Then

            MsgBox("Atenção: vai adicionar um novo produto ao ficheiro de Produtos: " + Trim(sProd.Text), MsgBoxStyle.Information)

            ' The new product gets IVA type "+", a rate of 23 or 21 depending on whether today is
            ' after mIva7Changed, and the sale and cost totals in the same price fields the drop
            ' handler reads for this mContrib.
            Call XUSE(fPCFPRO, "RW")
            Call sx_AppendBlank()
            Call sx_Rlock(sx_RecNo())
            Call sx_PutString("P_PRODUCT", sProd.Text)
            Call sx_PutDateString("P_DATE", Today)
            Call sx_PutString("P_NAME", Trim(sName.Text))
            Call sx_PutString("P_IVA_TP", "+")

            'Mudança Taxa IVA
            If Today > mIva7Changed Then
                Call sx_PutString("P_IVA", 23)
            Else
                Call sx_PutString("P_IVA", 21)
            End If

            If mContrib = "501330704" Then
                Call sx_PutDouble("P_VEN6E", sVendaTot.Text)
                Call sx_PutDouble("P_VEN3E", sCustoTot.Text)
            Else
                Call sx_PutDouble("P_VEN1E", sVendaTot.Text)
                Call sx_PutDouble("P_VEN2E", sCustoTot.Text)
            End If

            Call sx_PutString("P_UN", sUn.EditText)
            Call sx_Commit()
            Call sx_Unlock(sx_RecNo())
            Call sx_Close()
        Else
            MsgBox("Produto já existe - actualiza ficha do Produto", MsgBoxStyle.Information)

            ' Updates the record found at the start by its record number, changing only the name,
            ' the unit and the two total prices.
            Call XUSE(fPCFPRO, "RW")
            Call sx_Go(mRecNoProdExists)
            Call sx_Rlock(sx_RecNo())
            Call sx_PutString("P_NAME", Trim(sName.Text))
            Call sx_PutString("P_UN", sUn.EditText)
            If mContrib = "501330704" Then
                Call sx_PutDouble("P_VEN6E", sVendaTot.Text)
                Call sx_PutDouble("P_VEN3E", sCustoTot.Text)
            Else
                Call sx_PutDouble("P_VEN1E", sVendaTot.Text)
                Call sx_PutDouble("P_VEN2E", sCustoTot.Text)
            End If
            Call sx_Commit()
            Call sx_Unlock(sx_RecNo())
            Call sx_Close()
        End If

        'Actividade não pode ficar em activo
        Call XUSE(fPCFEDP, "RW")
        ' The header stores the sale and cost totals, plus the description in full (E_DESCR) and
        ' split into 40-character pieces: characters 1-40, 41-80 and 81-120. A 95-character
        ' description gives pieces of 40, 40 and 15, and anything past 120 characters appears only
        ' in E_DESCR.
        Call sx_AppendBlank()
        Call sx_Rlock(sx_RecNo())
        Call sx_PutString("E_TIPO", "X")
        Call sx_PutString("E_ESTRUCT", sProd.Text)
        Call sx_PutString("E_NAME", Trim(sName.Text))
        Call sx_PutDateString("E_DATE", Today)
        Call sx_PutString("E_GRUPO", sGrupo.EditText)
        Call sx_PutString("E_COMM1", Mid(Trim(sDescr.Text), 1, 40))
        Call sx_PutString("E_COMM2", Mid(Trim(sDescr.Text), 41, 40))
        Call sx_PutString("E_COMM3", Mid(Trim(sDescr.Text), 81, 40))
        Call sx_PutString("E_DESCR", Trim(sDescr.Text))
        Call sx_PutDouble("E_TABELA", sVendaTot.Text)
        Call sx_PutDouble("E_CUSTO", sCustoTot.Text)
        Call sx_PutDateString("E_DATE1", Today.ToShortDateString)
        Call sx_PutString("E_TIME1", Now.ToLongTimeString)
        Call sx_Commit()
        Call sx_Unlock(sx_RecNo())
        Call sx_Close()

        MsgBox("A nova Actividade foi guardada com sucesso", MsgBoxStyle.Information)

    End Sub

End Class
