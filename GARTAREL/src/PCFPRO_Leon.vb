' Lets the user browse PCFPRO products and request their stock through xGetStocks. On load it
' fills the sGen list with generic-reference codes, which are kept as T_TABELA "X" rows in PCFTAB,
' and builds those rows from PCFPRO first if none exist. Choosing a generic code reloads cbProd
' with the matching products. A product becomes current through cbProd, the preselected
' mSelectedProduct, or the Next/Previous buttons, which set the product fields and mRef. A blank
' mRef stops the flow before stock is requested.
Option Explicit On
Imports Apollo.ApolloAPI

Public Class PCFPRO_Leon
    Dim rc As Long, Rslt As String, i As Integer, Articulo As String
    Dim mFields As Double = 0
    Dim DT3 As New DataTable("Fabrica")
    ''' <summary>
    ''' mRef holds the current product's P_REF. Load, btnNext and btnPrev check that it is non-blank
    ''' before calling xGetStocks. mCurrProRec is set only in Load, to the record number of the
    ''' preselected product or 0 if it was not found.
    ''' </summary>
    Dim mRef As String, mEAN As String, mCurrProRec As Integer
    ''' <summary>
    ''' These are read once when the form is constructed. They are Nothing if the environment
    ''' variable is not set.
    ''' </summary>
    Dim UserName As Object = Environment.GetEnvironmentVariable("PCF_USERNAME")
    Dim Password As Object = Environment.GetEnvironmentVariable("PCF_PASSWORD")
    Dim ComputerName As Object = Environment.GetEnvironmentVariable("PCF_COMPUTERNAME")
    Dim mT1 As Double = 0, mT2 As Double = 0, mT3 As Double = 0, mT4 As Double = 0, mT5 As Double = 0, mT6 As Double = 0, mT7 As Double = 0, mT8 As Double = 0

    Private Sub PCFPRO_Leon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mTmpArea1

        DT3.Columns.Add("CAMU") : DT3.Columns.Add("STQT") : DT3.Columns.Add("DISP") : DT3.Columns.Add("BREF")

        mTmpArea1 = XUSE(fPCFTAB, "SHARE")
        ' Seeking "X" on PCFTAB1 tests whether any generic-reference rows exist; EOF after the
        ' seek means there are none.
        sx_SetOrder(sx_TagArea("PCFTAB1")) : sx_Seek("X")
        Dim mNoGen
        If sx_Eof() = True Then mNoGen = True Else mNoGen = False
        ' The table is closed before xLoadRefGenericas, which opens PCFTAB itself and ends with
        ' sx_CloseAll, so it is opened again below to read the list.
        sx_Close()
        If mNoGen = True Then xLoadRefGenericas()
        mTmpArea1 = XUSE(fPCFTAB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTAB1")) : sx_Seek("X")
        ' Reads consecutive rows after the seek for as long as T_TABELA stays "X", relying on
        ' PCFTAB1 keeping those rows together.
        Do While sx_GetString("T_TABELA") = "X" And sx_Eof() = 0
            Dim mAux
            mAux = sx_GetString("T_CODE")
            sGen.Items.Add(mAux) : sx_Skip(1)
        Loop
        sx_Close()
        sGen.MaxDropDownItems = 50

        cb1.Checked = True : cb2.Checked = True : cb3.Checked = True : cb4.Checked = True : cb5.Checked = True : cb6.Checked = True : cb7.Checked = True : cb8.Checked = True

        ' A product chosen before the form opened is looked up by code and shown. A blank P_REF
        ' aborts before any stock is fetched.
        If mSelectedProduct.Length > 0 Then
            XUSE(fPCFPRO, "SHARE") : sx_SetOrder(sx_TagArea("PCFPRO1")) : sx_Seek(mSelectedProduct)
            If sx_Eof() = 0 Then
                sProduct.Text = sx_GetString("P_PRODUCT") : sProdName.Text = sx_GetString("P_NAME") : sRefForn.Text = sx_GetString("P_REF") : mRef = sx_GetString("P_REF") : mCurrProRec = sx_RecNo()
            Else
                mCurrProRec = 0
            End If

            sx_Close()
            If Len(Trim(mRef)) = 0 Then MsgBox("Referência (P_REF) no PCFPRO em branco", vbOKOnly + vbCritical) : Exit Sub
            Call xGetStocks()
        End If
    End Sub
    Public Function xLoadProds()
        Me.Cursor = Cursors.WaitCursor

        XUSE(fPCFPRO, "SHARE")
        Dim mQtty, mGenSelect
        ' With a generic code typed, the PCFPRO4 seek lands on the first product of that code.
        ' Otherwise the whole file is walked from the top in PCFPRO1 order.
        If sGen.TextLength > 0 Then sx_SetOrder(sx_TagArea("PCFPRO4")) : mGenSelect = Trim(sGen.Text) : sx_Seek(mGenSelect) Else sx_SetOrder(sx_TagArea("PCFPRO1")) : sx_GoTop()
        cbProd.Clear() : cbProd.Items.Clear() : cbProd.MaxDropDownItems = 50 : cbProd.MaxLength = 8 : cbProd.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend : cbProd.AutoSize = True
        Dim mNprod = 0 : cbProd.Clear()
        Do While sx_Eof() = 0
            mQtty = Val(sx_GetString("P_STK_INI")) + Val(sx_GetString("P_STK_IN")) - Val(sx_GetString("P_STK_OUT"))
            Dim mCode = Mid(sx_GetString("P_PRODUCT"), 1, 12), mName = Mid(sx_GetString("P_NAME"), 1, 55), mRef1 = Mid(sx_GetString("P_REF"), 1, 20), mAux = Trim(sx_GetString("P_REF_GEN")), mOk = True
            ' Products with a blank P_REF are left out of the list.
            If Len(Trim(mRef1)) = 0 Then mOk = False
            If mOk = True Then
                ' The item text joins code, name and reference, cut to at most 12, 55 and 20
                ' characters, followed by P_REF_GEN.
                Dim mStr = mCode & mName & mRef1 & sx_GetString("P_REF_GEN")
                cbProd.Items.Add(mStr) : mNprod += 1
            End If

            sx_Skip(1)
            ' Forcing EOF ends the loop as soon as the next record leaves the selected generic
            ' code. For example, with "ABC" selected, a following record with "ABD" triggers
            ' GoBottom and Skip(1), and the loop exits.
            If sGen.TextLength > 0 And Trim(sx_GetString("P_REF_GEN")) <> mGenSelect Then sx_GoBottom() : sx_Skip(1)
        Loop
        sx_Close()
        ' The drop-down height follows the number of listed products, capped at 50. So 12 products
        ' give 12 rows and 80 give 50.
        If mNprod < 50 Then cbProd.MaxDropDownItems = mNprod Else cbProd.MaxDropDownItems = 50
        Me.Cursor = Cursors.Default
    End Function
    Public Function xGetStocks()

    End Function
    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        xGetStocks()
    End Sub
    Public Function xLawsonAccess(ByVal mEmb As Object)

    End Function
    Private Sub cbProd_SelChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbProd.SelectionChangeCommitted
        Dim mProdSel = cbProd.SelectedIndex
        ' Slices the chosen item at fixed character positions. Grid3 is cleared so the previous
        ' product's data is not shown; stock is fetched only when btnGetData is clicked.
        sProduct.Text = Trim(Mid(cbProd.Text, 1, 12))
        sProdName.Text = Trim(Mid(cbProd.Text, 13, 35))
        sRefForn.Text = Trim(Mid(cbProd.Text, 48, 7))
        Grid3.DataSource = Nothing : mRef = Trim(sRefForn.Text)
        If Len(Trim(mRef)) = 0 Then MsgBox("Referência (P_REF) no PCFPRO está em branco", vbOKOnly + vbCritical)
    End Sub

    Private Sub sGen_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sGen.SelectionChangeCommitted

        Call xLoadProds()
    End Sub
    ''' <summary>
    ''' Rebuilds the "X" rows only if the re-check at the seek still finds none. It walks products
    ''' in PCFPRO4 order and appends one row per non-blank P_REF_GEN.
    ''' </summary>
    Public Function xLoadRefGenericas()


        Dim mT_Area1, mPRO_Area
        mT_Area1 = XUSE(fPCFTAB, "RW") : sx_SetOrder(sx_TagArea("PCFTAB1"))
        mPRO_Area = XUSE(fPCFPRO, "SHARE") : sx_SetOrder(sx_TagArea("PCFPRO4"))
        sx_Select(mT_Area1) : sx_Seek("X")
        If sx_Eof() = True Then
            sx_Select(mPRO_Area) : sx_GoTop() : mLast = ""
            Do While sx_Eof() = 0
                Dim mRefGen = sx_GetString("P_REF_GEN")
                ' Comparing with mLast removes only adjacent repeats, so this relies on PCFPRO4
                ' keeping equal P_REF_GEN values together.
                If mRefGen <> mLast And Trim(mRefGen) <> "" Then
                    sx_Select(mT_Area1) : sx_AppendBlank()
                    sx_PutString("T_TABELA", "X") : sx_PutString("T_CODE", mRefGen) : sx_PutString("T_DESCR", mRefGen)
                    ' Each row is committed as it is added. The product area is selected again
                    ' because sx_Skip acts on the selected area.
                    sx_Commit() : mLast = mRefGen : sx_Select(mPRO_Area)
                End If
                sx_Skip(1)
            Loop
        End If
        sx_CloseAll()
    End Function




    Private Sub btnReturn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' cb1 acts as the master: if it is checked all eight are cleared, otherwise all eight are
        ' checked, whatever the others show.
        If cb1.Checked = True Then
            cb1.Checked = False
            cb2.Checked = False
            cb3.Checked = False
            cb4.Checked = False
            cb5.Checked = False
            cb6.Checked = False
            cb7.Checked = False
            cb8.Checked = False

        Else
            cb1.Checked = True
            cb2.Checked = True
            cb3.Checked = True
            cb4.Checked = True
            cb5.Checked = True
            cb6.Checked = True
            cb7.Checked = True
            cb8.Checked = True
        End If
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        ' Finds the current product by code in PCFPRO1, then switches to PCFPRO4 so the step moves
        ' to its neighbour in that order. If the code is not found, the fields and mRef stay
        ' unchanged.
        XUSE(fPCFPRO, "SHARE") : sx_SetOrder(sx_TagArea("PCFPRO1")) : sx_Seek(Trim(sProduct.Text))
        ' At end of file it shows a message and returns without fetching stock.
        If sx_Eof() = 0 Then sx_SetOrder(sx_TagArea("PCFPRO4")) : sx_Skip(1) : If sx_Eof() Then sx_Close() : MsgBox("Fim do ficheiro", vbOKOnly + vbCritical) : Exit Sub Else sProduct.Text = sx_GetString("P_PRODUCT") : sProdName.Text = sx_GetString("P_NAME") : sRefForn.Text = sx_GetString("P_REF") : mRef = sx_GetString("P_REF")
        sx_Close()
        If Len(Trim(mRef)) = 0 Then MsgBox("Referência (P_REF) no PCFPRO em branco", vbOKOnly + vbCritical) : Exit Sub
        xGetStocks()
    End Sub

    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click
        XUSE(fPCFPRO, "SHARE") : sx_SetOrder(sx_TagArea("PCFPRO1")) : sx_Seek(Trim(sProduct.Text))
        ' This mirrors btnNext, stepping backwards and stopping with a message at the start of the
        ' file.
        If sx_Eof() = 0 Then sx_SetOrder(sx_TagArea("PCFPRO4")) : sx_Skip(-1) : If sx_Bof() Then sx_Close() : MsgBox("Início do ficheiro", vbOKOnly + vbCritical) : Exit Sub Else sProduct.Text = sx_GetString("P_PRODUCT") : sProdName.Text = sx_GetString("P_NAME") : sRefForn.Text = sx_GetString("P_REF") : mRef = sx_GetString("P_REF")
        sx_Close()
        If Len(Trim(mRef)) = 0 Then MsgBox("Referência (P_REF) no PCFPRO em branco", vbOKOnly + vbCritical) : Exit Sub
        xGetStocks()
    End Sub
End Class
