' Fills two Infragistics grids from xBase-style tables through the sx_ helpers and makes their
' rows draggable. xOpenProd loads products whose chosen key starts with the text in sProduct into
' DT2 for Grid2. xLoadPendentes loads open order lines for supplier mForCode into DT3 for Grid3.
' Each loader opens its table with XUSE, sets an index, seeks, walks with sx_Skip and calls
' sx_Close before binding. Mouse-down and drag handlers on both grids store the source grid name
' and the row's record number in the form fields mGridOrigem and mRecNo, and echo them in Label1
' and Label2.
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports VB = Microsoft.VisualBasic
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinCombo
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTabControl
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports C1.C1Pdf
Imports Apollo.ApolloAPI

Partial Public Class PCF220_ListItens
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' mfilter picks both the index and the field compared against sProduct: "Fam" uses P_PRODUCT,
    ''' "Gen" uses P_REF_GEN and "Nom" uses P_NAME.
    ''' </summary>
    Function xOpenProd(ByVal mfilter) 'Abre Produtos
        Dim mStr As Object
        Dim mstr1 As Object
        Dim mTamStr As Object
        Dim mStrFiltro As Object
        Dim myrow As DataRow

        ' Returns before DT2 is cleared, so an empty family leaves Grid2 showing its previous
        ' rows.
        If Trim(sProduct.Text) = "" Then
            MsgBox("Por favor, indique a Família do Produto", MsgBoxStyle.Exclamation)
            sProduct.Focus()
            Exit Function
        End If

        ' Cleared on every call so repeated searches replace rows instead of appending to them.
        DT2.Clear()

        XUSE(fPCFPRO, "SHARE")

        Select Case mfilter
            Case "Fam" : sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen" : sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom" : sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select

        sx_Seek(Trim(sProduct.Text))

        ' End of file right after the seek means no record in the chosen order matched the text.
        If sx_Eof() = True Then
            sx_Close()
            MsgBox("Não existem produtos para essa família", MsgBoxStyle.Information)
            Exit Function
        End If

        ' Only the leading characters of each key are compared. With sProduct "AB", keys "AB123"
        ' and "AB9" match, and "AC001" ends the loop. This relies on the index keeping equal
        ' prefixes together.
        mTamStr = Len(Trim(sProduct.Text))

        Select Case mfilter
            Case "Fam" : mStrFiltro = Mid(sx_GetString("P_PRODUCT"), 1, mTamStr)
            Case "Gen" : mStrFiltro = Mid(sx_GetString("P_REF_GEN"), 1, mTamStr)
            Case "Nom" : mStrFiltro = Mid(sx_GetString("P_NAME"), 1, mTamStr)
        End Select


        Do While mStrFiltro = Trim(sProduct.Text) And Not sx_Eof()

            myrow = DT2.NewRow

            Dim mRef As String = sx_GetString("P_PRODUCT")
            Dim mNome As String = sx_GetString("P_NAME")
            Dim mPreço As Double = sx_GetDouble("P_VEN1E")

            myrow("Produto") = sx_GetString("P_PRODUCT")
            myrow("Nome") = sx_GetString("P_NAME")
            ' Stock shown is the initial stock plus the stock quantity field.
            myrow("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            myrow("Preço1") = sx_GetDouble("P_VEN1E")
            myrow("Preço2") = sx_GetDouble("P_VEN2E")
            myrow("Preço3") = sx_GetDouble("P_VEN3E")
            myrow("Preço4") = sx_GetDouble("P_VEN4E")
            myrow("Preço5") = sx_GetDouble("P_VEN5E")
            myrow("Preço6") = sx_GetDouble("P_VEN6E")
            ' Hidden record number that the mouse-down and drag handlers copy into mRecNo.
            myrow("Recno2") = sx_RecNo()

            DT2.Rows.Add(myrow)

            sx_Skip(1)

            ' The next prefix is read only when a record exists, so the loop ends cleanly at end
            ' of file.
            If Not sx_Eof() Then
                Select Case mfilter
                    Case "Fam" : mStrFiltro = Mid(sx_GetString("P_PRODUCT"), 1, mTamStr)
                    Case "Gen" : mStrFiltro = Mid(sx_GetString("P_REF_GEN"), 1, mTamStr)
                    Case "Nom" : mStrFiltro = Mid(sx_GetString("P_NAME"), 1, mTamStr)
                End Select
            End If
        Loop

        ' The table is closed before binding, because the grid only needs the filled DataTable.
        sx_Close()

        Grid2.DataSource = DT2

        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.Blue

        Grid2.Focus()

        ' Preselects the first row so the grid is ready for keyboard use or a drag.
        If Grid2.Rows.Count > 0 Then
            Grid2.ActiveRow = Grid2.Rows(0)
            Grid2.Rows(0).Selected = True
        End If

    End Function

    ''' <summary>
    ''' Lists order lines with status "A" for supplier mForCode through index PCFEIT7. The seek key
    ''' joins status and supplier, so supplier "00012" seeks "A00012". The loop stops at the first
    ''' record with another status or supplier.
    ''' </summary>
    Function xLoadPendentes() 'Carrega tudo
        Dim mEncStatus, mEncProdut, mEncQuant, mEncEntreg, mEncDesc, mEncDesc_1, mEncDesc_2, mEncUnit, mEncSupp, mEncTotal, mQuant, mDateStr, mFornec

        Dim mNUmero As Object
        Dim mNumero2 As Object
        Dim mNome As Object
        Dim mString As Object

        DT3.Clear()

        XUSE(fPCFEIT, "SHARE")

        sx_SetOrder(sx_TagArea("PCFEIT7"))

        sx_Seek("A" & mForCode)

        While sx_GetString("I_STATUS") = "A" And sx_GetString("I_SUPPLIER") = mForCode And Not sx_Eof()

            Dim mReferenc = sx_GetString("I_PRODUCT")
            ' Pending quantity is ordered minus delivered: 10 ordered with 4 delivered gives 6.
            mQuant = sx_GetDouble("I_QUANT") - sx_GetDouble("I_ENTREGUE")

            Dim mGrava = True

            ' Lines with no product reference or nothing left to deliver are not listed.
            If Len(Trim(mReferenc)) = 0 Or mQuant = 0 Then mGrava = False

            ' Documentos Internos
            If (mContrib = "999999990") And (Mid(mReferenc, 1, 2) = "DV") Then mGrava = False

            If mGrava = True Then
                Dim myrow As DataRow = DT3.NewRow

                mEncNum = sx_GetString("I_NUMBER")
                mEncLin = sx_GetString("I_LINHA")

                mNome = sx_GetString("I_DESC_1")
                mDateStr = xx_GetDateString("I_DATE")

                mQuant = sx_GetDouble("I_QUANT") - sx_GetDouble("I_ENTREGUE")
                Dim mPrice = sx_GetDouble("I_UNIT")

                Dim mDesc1 = sx_GetDouble("I_DESCT")
                Dim mDesc2 = sx_GetDouble("I_DESCT2")
                Dim mDesc3 = sx_GetDouble("I_DESCT3")
                Dim mDesc4 = sx_GetDouble("I_DESCT4")

                Dim mIva_Tp = sx_GetString("I_IVA_TP")
                Dim mIva = sx_GetDouble("I_IVA")

                Dim mMoeda = sx_GetString("I_MOEDA")
                Dim mCambio = sx_GetDouble("I_CAMBIO")

                ' Valor below is mQuant times mPrice as they stand after xCalcItem, so 6 at 2.50
                ' gives 15.
                xCalcItem(mQuant, mPrice, mDesc1, mDesc2, mDesc3, mDesc4, mIva_Tp, mIva, mMoeda, mCambio)

                myrow("Produto") = mReferenc
                myrow("Nome") = mNome
                myrow("Quant") = mQuant
                myrow("Preço") = mPrice
                myrow("Moeda") = mMoeda
                myrow("Valor") = mQuant * mPrice
                myrow("Encomenda") = mEncNum
                myrow("Data") = mDateStr
                myrow("Linha") = mEncLin
                ' Hidden record number that the Grid3 handlers copy into mRecNo.
                myrow("Recno3") = sx_RecNo()

                DT3.Rows.Add(myrow)
            End If

            ' Skips for every record, including excluded ones, so filtered lines never stall the
            ' loop.
            sx_Skip(1)
        End While

        sx_Close()

        Grid3.DataSource = DT3

        Grid3.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.Blue

        Grid3.Focus()

        If Grid3.Rows.Count > 0 Then
            Grid3.ActiveRow = Grid3.Rows(0)
            Grid3.Rows(0).Selected = True
        Else
            mNumero2 = Grid3.Rows.Count
        End If

    End Function

    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout
        ' With mDec = 2 the Preço1 and Preço2 columns show two decimals, otherwise five. The other
        ' price columns keep their default format.
        If mDec = 2 Then
            Grid2.DisplayLayout.Bands(0).Columns("Preço1").Format = "##,###,##0.00" 'Preço s/ iva
            Grid2.DisplayLayout.Bands(0).Columns("Preço2").Format = "##,###,##0.00" 'Preço s/ iva
        Else
            Grid2.DisplayLayout.Bands(0).Columns("Preço1").Format = "###,##0.00000" 'Preço s/ iva
            Grid2.DisplayLayout.Bands(0).Columns("Preço2").Format = "###,##0.00000" 'Preço s/ iva
        End If
        ' SingleAutoDrag allows one selected row and raises SelectionDrag when that row is
        ' dragged.
        e.Layout.Override.SelectTypeRow = SelectType.SingleAutoDrag

    End Sub

    Private Sub Grid3_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid3.InitializeLayout

        e.Layout.Override.SelectTypeRow = SelectType.SingleAutoDrag

    End Sub

    Private Sub Grid2_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid2.SelectionDrag
        ' DoDragDrop runs the whole drag and returns only after the drop, so the fields below are
        ' set afterwards. The values set earlier by Grid2_MouseDown are the ones present while the
        ' drop happens.
        Grid2.DoDragDrop(Grid2.Selected.Cells, DragDropEffects.Copy)

        If Grid2.Rows.Count > 0 Then

            ' ActiveRow was set by Grid2_MouseDown, so this is the row that was dragged.
            Dim Index As Object = Grid2.ActiveRow.Index

            mRecNo = Grid2.Rows(Index).Cells("Recno2").Text
            mGridOrigem = "Grid2"

            Label1.Text = mGridOrigem
            Label2.Text = mRecNo

            Label1.Refresh()
            Label2.Refresh()

        End If

    End Sub

    Private Sub Grid3_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid3.SelectionDrag

        ' Same pattern as Grid2: the drop completes before mRecNo and mGridOrigem are set again
        ' from the active row.
        Grid3.DoDragDrop(Grid3.Selected.Cells, DragDropEffects.Copy)

        If Grid3.Rows.Count > 0 Then

            Dim Index As Object = Grid3.ActiveRow.Index

            mRecNo = Grid3.Rows(Index).Cells("Recno3").Text
            mGridOrigem = "Grid3"

            Label1.Text = mGridOrigem
            Label2.Text = mRecNo

            Label1.Refresh()
            Label2.Refresh()

        End If

    End Sub

    Private Sub Grid2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid2.MouseDown

        ' Hit-tests the pointer. GetContext returns Nothing over headers or empty space, and then
        ' nothing changes.
        Dim R As UltraGridRow = Grid2.DisplayLayout.UIElement.ElementFromPoint(New Point(e.X, e.Y)).GetContext(GetType(UltraGridRow))

        If Not R Is Nothing Then

            Dim Index As Object = R.Index()

            ' Activates the clicked row before any drag starts, so the drag handler reads the same
            ' row.
            Grid2.ActiveRow = Grid2.Rows(Index)

            Index = Grid2.ActiveRow.Index

            mRecNo = Grid2.Rows(Index).Cells("Recno2").Text
            mGridOrigem = "Grid2"

            Label1.Text = mGridOrigem
            Label2.Text = mRecNo

            Label1.Refresh()
            Label2.Refresh()

        End If
    End Sub

    Private Sub Grid3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid3.MouseDown

        ' Same hit-test as Grid2: a click outside any row leaves mRecNo and mGridOrigem unchanged.
        Dim R As UltraGridRow = Grid3.DisplayLayout.UIElement.ElementFromPoint(New Point(e.X, e.Y)).GetContext(GetType(UltraGridRow))

        If Not R Is Nothing Then

            Dim Index As Object = R.Index()

            Grid3.ActiveRow = Grid3.Rows(Index)

            Index = Grid3.ActiveRow.Index

            ' Records Grid3's hidden record number, so a later drop can tell order lines from
            ' Grid2 products by mGridOrigem.
            mRecNo = Grid3.Rows(Index).Cells("Recno3").Text
            mGridOrigem = "Grid3"

            Label1.Text = mGridOrigem
            Label2.Text = mRecNo

            Label1.Refresh()
            Label2.Refresh()

        End If
    End Sub

End Class
