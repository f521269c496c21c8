' Fills three grids on the form for the current product from Apollo tables: open supplier orders,
' product quotes within a date window, and stock movements in the same window. A button also
' switches the movements grid between rows and cards. Each loader clears its DataTable, opens the
' item table and a name lookup table in shared mode, seeks the product in the item table, and
' reads on while the key still matches. For each record it switches to the lookup area to find the
' supplier or client name, then switches back before reading more fields. Each loader ends by
' closing all areas and binding its DataTable to its grid.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.DateAndTime
Imports Apollo
Imports Apollo.ApolloAPI
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl

Partial Public Class PCFPRO_Generic_Info_Mig
    Inherits System.Windows.Forms.Form

#Region " Encomenda a Fornecedores "

    ''' <summary>
    ''' Lists open supplier order lines for the current product in GridEncFor, showing ordered,
    ''' delivered and outstanding quantities for each line.
    ''' </summary>
    Public Function xLoadEncFor()
        Dim mValue As Object
        Dim mFindEncFor

        dataTable1.Clear()

        mValue = 0

        Dim mArea As Object, mNumber As Object, mSupplier As Object, mDate As Object, mPrevista As Object, mDesc As Object, mObs As Object, mEmbala As Object
        Dim mDocument As Object, mQuant As Object, mUnit As Object, mPrice As Object, mContaQuant As Object, mOperator As Object, mOldSec As Object, mOrigDoc As Object

        ' Under PCFEIT8 a seek on "A" plus the product lands on the first active line for that
        ' product. The loop then reads on while both status and product still match, so those
        ' records must sit together in that order.
        mFindEncFor = XUSE(Dranovik1.fPCFEIT, "SHARE")
        SX_SETORDER(SX_TAGAREA("PCFEIT8"))

        Dim fFornecedores As Object : fFornecedores = XUSE(Dranovik1.fPCFFOR, "SHARE")
        SX_SETORDER(SX_TAGAREA("PCFFOR1"))

        'seleciona area
        SX_SELECT(mFindEncFor)
        SX_SETDELETED(-1)

        SX_SEEK("A" & Dranovik1.mProduct)
        Dim mNomeF As Object

        Dim mFaltam As Object
        Dim mQTotal As Object
        Dim mTemDesc As Object
        Do While SX_EOF() = 0 And SX_GETSTRING("I_STATUS") = "A" And SX_GETSTRING("I_PRODUCT") = Dranovik1.mProduct
            Dim row As DataRow = dataTable1.NewRow()


            Dranovik1.mQuant = SX_GETDOUBLE("I_QUANT")
            Dim entregue As Object : entregue = SX_GETDOUBLE("I_ENTREGUE")
            ' Outstanding is ordered minus delivered: an order of 100 with 40 delivered shows 60
            ' in Falta, and an over-delivery gives a negative value.
            mFaltam = Dranovik1.mQuant - entregue

            If mTemDesc = True And mFaltam <= 0 Then
                'se estiver desativado não mostrar
            Else
                Dranovik1.mUnit = SX_GETDOUBLE("I_UNIT")
                mQTotal = Dranovik1.mQuant * Dranovik1.mUnit
                Dim fornec As String : fornec = SX_GETSTRING("I_SUPPLIER")

                'ver supplier
                SX_SELECT(fFornecedores)
                SX_SEEK(fornec)
                ' A supplier code with no match shows "???" rather than a blank name.
                If SX_EOF() <> 0 Then
                    mNomeF = "???"
                Else
                    mNomeF = SX_GETSTRING("F_NAME")
                End If
                ' The order area must be selected again before the row fields are read, because
                ' SX_GETSTRING reads from whichever area is selected. Otherwise the fields would
                ' come from the supplier record.
                SX_SELECT(mFindEncFor)
                row("Data") = xx_GetDateString("I_DATE")
                row("Nome") = mNomeF
                row("Encomenda") = SX_GETSTRING("I_NUMBER")
                row("Forn") = SX_GETSTRING("I_SUPPLIER")
                row("Entrega") = xx_GetDateString("I_PREVISTA")
                row("Embala") = SX_GETSTRING("I_EMBALA")
                ' The "#" pattern prints nothing for zero, so a zero quantity leaves an empty
                ' cell. 1500 shows as 1,500, using the current culture's group separator.
                row("Quantidade") = Format((Dranovik1.mQuant), "###,###,###")

                row("Entregue") = Format((entregue), "###,###,###")

                row("Falta") = Format((mFaltam), "###,###,###")

                dataTable1.Rows.Add(row)
                mValue = mValue + mFaltam
            End If

            SX_SKIP(1)
        Loop

        ' All areas are closed before the grid is bound, so each call reopens its tables.
        SX_CloseAll()

        GridEncFor.DataSource = dataTable1

    End Function

#End Region

#Region " Orcamentos Produto "

    ''' <summary>
    ''' Lists quote lines for the current product in GridOrc, with client name, status, prices and
    ''' discounts, limited to lines dated after a cutoff.
    ''' </summary>
    Public Function xLoadOrcProd()
        Dim fIte As Object
        Dim fCli As Object
        Dim mNome As Object
        Dim mCliente As Object
        dataTable3.Clear()

        fIte = XUSE(Dranovik1.fPCFITE, "SHARE")
        SX_SETORDER(SX_TAGAREA("PCFITE2"))

        Dim mFilter As Object
        ' The cutoff is today moved by mInterval days; with mInterval at -30, only lines dated
        ' later than 30 days ago pass. DTOS gives a yyyymmdd string, so the quoted text comparison
        ' in the filter follows date order.
        mFilter = DTOS(DateAdd(DateInterval.Day, mInterval, Today) _
        )
        ' The filter is set before NORVALIA is opened, so it applies to the item area.
        SX_SETFILTER("DTOS(I_DATE) > '" & mFilter & "'")

        'tabela clientes
        fCli = XUSE(Dranovik1.fNORVALIA, "SHARE")
        SX_SETORDER(SX_TAGAREA("NORVALIA1"))

        'seleciona area
        SX_SELECT(fIte)
        SX_SETDELETED(-1)

        'pesquisa produto
        SX_SEEK(Dranovik1.mProduct)
        Dim mDesct1 As Object
        Dim mDesct2 As Object, mDesct3 As Object, mDesct4 As Object, mDesc As Object

        ' The seek on the product alone relies on PCFITE2 keeping a product's lines together. The
        ' loop stops at the first line for another product or at end of file.
        Do While SX_EOF() = 0 And SX_GETSTRING("I_PRODUCT") = Dranovik1.mProduct
            mDesct1 = SX_GETDOUBLE("I_DESCT")
            mDesct2 = SX_GETDOUBLE("I_DESCT2")
            mDesct3 = SX_GETDOUBLE("I_DESCT3")
            mDesct4 = SX_GETDOUBLE("I_DESCT4")
            'juntar e formatar
            mDesc = ""
            ' Zero discounts are left out. With 10, 0, 5 and 0 this gives "10.0+5.0". A zero first
            ' discount with a later non-zero one leaves no leading "+".
            If mDesct1 <> 0 Then mDesc = Trim(Format((mDesct1), "#0.0"))
            If mDesct2 <> 0 Then mDesc = mDesc & "+" & Trim(Format((mDesct2), "#0.0"))
            If mDesct3 <> 0 Then mDesc = mDesc & "+" & Trim(Format((mDesct3), "#0.0"))
            If mDesct4 <> 0 Then mDesc = mDesc & "+" & Trim(Format((mDesct4), "#0.0"))
            If Mid(mDesc, 1, 1) = "+" Then mDesc = Mid(mDesc, 2)

            mCliente = SX_GETSTRING("I_CLIENT")

            SX_SELECT(fCli)
            SX_SEEK(mCliente)
            ' An unknown client shows "???" as its name.
            If SX_EOF() <> 0 Then
                mNome = "???"
            Else
                mNome = SX_GETSTRING("C_NAME")
            End If

            'Seleciona Area Orcamento
            SX_SELECT(fIte)
            Dim row As DataRow = dataTable3.NewRow()
            row("Data") = xx_GetDateString("I_DATE")
            row("Orçamento") = SX_GETSTRING("I_ORCAM")
            row("Cliente") = SX_GETSTRING("I_CLIENT")
            row("Nome") = mNome
            row("Sit") = SX_GETSTRING("I_STATUS")
            row("Quantidade") = Format((SX_GETDOUBLE("I_QUANT")), "###,###,###")
            ' Prices and costs use "##0.00", so a zero shows as 0.00, whereas a zero quantity cell
            ' stays empty.
            row("Preço") = Format((SX_GETDOUBLE("I_UNIT")), "###,###,##0.00")
            row("Custo") = Format((SX_GETDOUBLE("I_CUSTO")), "###,###,##0.00")
            row("Origem") = SX_GETSTRING("I_OBS")
            row("Desconto") = mDesc

            dataTable3.Rows.Add(row)

            SX_SKIP(1)
        Loop

        SX_CloseAll()

        GridOrc.DataSource = dataTable3

    End Function


#End Region

#Region " Transito "

    ''' <summary>
    ''' Lists stock movements for mProduct in GridMov, then sets the active row; xPos "final" asks
    ''' for the end of a long list. The return value is always True.
    ''' </summary>
    Public Function xShowTrans(ByVal xPos As String) As Object
        Cursor.Current = Cursors.WaitCursor
        Dim DatRet As Object

        dataTable4.Clear()

        mMov = XUSE(fPCFMOV, "SHARE")
        SX_SETORDER(SX_TAGAREA("PCFMOV3"))

        Dim mFilter As Object
        mFilter = DTOS(DateAdd(DateInterval.Day, mInterval, Today) _
        )
        ' Only movements after the cutoff, of type '2', whose document type occurs within 'FCD'
        ' pass; the $ operator is a substring test.
        SX_SETFILTER("DTOS(A_DATE) > '" & mFilter & "' .AND. A_TYPE = '2' .AND. A_DOC_TP $ 'FCD'")

        'tabela clientes
        Dim fCli As Object : fCli = XUSE(fNORVALIA, "SHARE") : SX_SETORDER(SX_TAGAREA("NORVALIA1"))

        SX_SELECT(mMov) : SX_SEEK(mProduct)

        Dim mQuantTrans As Object : mQuantTrans = 0 : Dim mQTemp As Double = 0 : Dim mAbate As Double : Dim mPosit As Double : Dim mFalta As Double
        Dim mClient As Object
        Dim mNome As Object
        Dim MouCost As Object
        Dim sBonus1 As Object
        Dim mIvaTipo As Object
        While SX_GETSTRING("A_PRODUCT") = mProduct And Not SX_EOF()
            ' Records with "D" in A_STSTUS are stepped over without a row. The movement values go
            ' into form-level fields, and those fields are what xCalcItem receives and the row
            ' shows.
            mStatus = SX_GETSTRING("A_STSTUS")
            If mStatus <> "D" Then
                mType = SX_GETSTRING("A_TYPE")
                mDocTp = SX_GETSTRING("A_DOC_TP")
                mClient = SX_GETSTRING("A_CLIENT")
                mQuant = SX_GETDOUBLE("A_QUANT")
                mUnit = SX_GETDOUBLE("A_UNIT")
                mDesct1 = SX_GETDOUBLE("A_DESCT")
                mDesct2 = SX_GETDOUBLE("A_DESCT2")
                mDesct3 = SX_GETDOUBLE("A_DESCT3")
                mDesct4 = SX_GETDOUBLE("A_DESCT4")
                sBonus1 = SX_GETDOUBLE("A_BONUS1")
                mIvaTipo = SX_GETSTRING("A_IVA_TP")
                mTaxaIva = SX_GETINTEGER("A_IVA")
                mMoeda = SX_GETSTRING("A_MOEDA") : mCambio = SX_GETDOUBLE("A_CAMBIO")

                ' Valor below shows mLiq as it stands after this call.
                xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTipo, mTaxaIva, mMoeda, mCambio)

                'ver cliente
                SX_SELECT(fCli)
                SX_SEEK(mClient)
                ' Unlike the other loaders, an unknown client leaves the name empty rather than
                ' "???".
                If Not SX_EOF() Then
                    mNome = SX_GETSTRING("C_NAME")
                Else
                    mNome = ""
                End If

                'adicona movimento à grelha
                SX_SELECT(mMov)
                Dim row As DataRow = dataTable4.NewRow()
                row("Data") = xx_GetDateString("A_DATE")
                row("Doc") = mDocTp
                row("Cliente/Forn") = mClient
                row("Nome") = mNome
                row("Documento") = SX_GETSTRING("A_NUMBER")
                row("Quant") = Format((mQuant), "###,###,##0")
                row("Unit") = Format((mUnit), "###,##0.00000")
                row("Desc1") = Format((mDesct1), "##0.0")
                row("Desc2") = Format((mDesct2), "##0.0")
                row("Desc3") = Format((mDesct3), "##0.0")
                row("Desc4") = Format((mDesct4), "##0.0")
                row("Valor") = Format((mLiq), "###,###,##0.00")

                dataTable4.Rows.Add(row)
            End If

            SX_SKIP(1)
        End While

        SX_CloseAll()
        GridMov.DataSource = dataTable4

        If xPos = "final" Then
            Dim mLinhas As Object = GridMov.Rows.Count
            If mLinhas > 20 Then
                ' For "final" with more than 20 rows, the active row is 15 from the end. With 50
                ' rows that is index 35, which leaves rows 35 to 49 after it.
                Dim oRow As UltraGridRow = GridMov.Rows(mLinhas - 15)
                GridMov.ActiveRow = oRow
            End If
        End If

        ' Every other case with at least one row makes the first row active. The condition
        ' excludes exactly the case handled above, so the two never both apply.
        If GridMov.Rows.Count > 0 And Not (xPos = "final" And GridMov.Rows.Count > 20) Then
            GridMov.ActiveRow = GridMov.Rows(0)
        End If

        Cursor.Current = Cursors.Default

        Return True

    End Function

    ''' <summary>
    ''' Switches the movements grid between normal rows and card view on each click.
    ''' </summary>
    Private Sub npMov_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles npMov.Click
        If GridMov.DisplayLayout.Bands(0).CardView = True Then
            GridMov.DisplayLayout.Bands(0).CardView = False
        Else
            GridMov.DisplayLayout.Bands(0).CardView = True
            ' Card settings are applied each time card view is switched on: labelled cards
            ' captioned by the Doc column, width 400 with labels of 120, in one column. Switching
            ' off leaves these settings in place.
            GridMov.DisplayLayout.Bands(0).CardSettings.Style = Infragistics.Win.UltraWinGrid.CardStyle.StandardLabels
            GridMov.DisplayLayout.Bands(0).CardSettings.CaptionField = "Doc"
            GridMov.DisplayLayout.Bands(0).CardSettings.ShowCaption = True
            GridMov.DisplayLayout.Bands(0).CardSettings.LabelWidth = 120
            GridMov.DisplayLayout.Bands(0).CardSettings.Width = 400
            GridMov.DisplayLayout.Bands(0).CardSettings.MaxCardAreaCols = 1
        End If
    End Sub

#End Region

End Class
