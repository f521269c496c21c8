' Looks up products in the PCFPRO table by family, generic reference or name, and manages quote
' items on the speed-quote form. A prefix search fills DT1 and Grid1, using the index that
' mQuickFilter selects. Activating a grid row stores that product's unit prices. When mBobId is
' set, it also lists the product's PCFBOB rows that still have quantity into Grid2, with a total.
' Saving an item recalculates it, validates the fields and checks the margin, which may require
' authorization. It then appends a record to the w_file1 table, refreshes the quote through
' xShow_Orcam and clears the fields with xClearItem.
Option Strict Off
Option Explicit On

Imports Apollo.ApolloAPI

Partial Public Class PCFPRO_SpeedQuote_Mig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' mTypeSearch picks the index tag: "Fam" is PCFPRO1, "Gen" is PCFPRO4 and "Nom" is PCFPRO2.
    ''' Any other value leaves the order XUSE set. This only confirms that a seek on sProduct finds
    ''' a record; the listing is rebuilt by xShowProducts from mQuickFilter and sGen.
    ''' </summary>
    Function xOpenProds(ByVal mTypeSearch)

        '---------------------------------------------
        ' Show all Products with selected NAME option
        '---------------------------------------------

        'Trap empty search filed
        If Trim(sProduct.Text) = vbNullString Then
            MsgBox("Necessário um código", MsgBoxStyle.Exclamation)
            sProduct.Focus()
            Exit Function
        End If

        XUSE(Dranovik1.fPCFPRO, "SHARE")

        Select Case mTypeSearch
            Case "Fam" : sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen" : sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom" : sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select

        'Get first record
        sx_Seek(Trim(sProduct.Text))
        ' An end-of-file result after the seek means no key starts with the entered text, so
        ' nothing is listed.
        If sx_Eof() = -1 Then
            sx_Close()
            MsgBox("Não existem produtos para essa selecção", MsgBoxStyle.Exclamation)
            Exit Function
        End If
        ' Closed on both paths because xShowProducts opens PCFPRO again itself.
        sx_Close()

        xShowProducts()

    End Function

    ''' <summary>
    ''' Builds DT1 as a prefix search: it seeks the trimmed sGen text, then reads forward while the
    ''' first mFind characters of the field for mQuickFilter equal that text. Example: "AB" under
    ''' "Gen" lists each record whose P_REF_GEN starts with "AB" in PCFPRO4 order and stops at the
    ''' first that does not.
    ''' </summary>
    Function xShowProducts()

        '--------------------------------------------------------------
        ' Show all Products with selected NAME option
        '-------------------------------------------------------------
        DT1.Clear()

        Dim mPriceCol As Object
        Dim mProduct As Object
        Dim mFind As Object

        ' Open PCFPRO
        XUSE(Dranovik1.fPCFPRO, "SHARE")

        Select Case mQuickFilter
            Case "Fam" : sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen" : sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom" : sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select

        'Get first record
        sx_Seek(Trim(sGen.Text))
        ' Prefix length; Mid cuts every compared field to this many characters.
        mFind = Len(Trim(sGen.Text))

        Select Case mQuickFilter
            Case "Fam" : mProduct = Mid(sx_GetString("P_PRODUCT"), 1, mFind)
            Case "Gen" : mProduct = Mid(sx_GetString("P_REF_GEN"), 1, mFind)
            Case "Nom" : mProduct = Mid(sx_GetString("P_NAME"), 1, mFind)
        End Select

        ' mProduct is refreshed only when a next record exists, so the EOF half of the test is
        ' what ends the loop after the last record.
        Do While mProduct = Trim(sGen.Text) And Not sx_Eof()

            'Global definitions
            Dim mProduct1 = sx_GetString("P_PRODUCT")
            Dim mName = sx_GetString("P_NAME")
            Dim mPrice1 = sx_GetDouble("P_VEN1E")

            Dim dr As DataRow

            dr = DT1.NewRow()

            dr("Produto") = sx_GetString("P_PRODUCT")
            dr("Nome") = sx_GetString("P_NAME")
            ' Stock is the sum of the P_STK_INI and P_STK_QUA fields.
            dr("Stock") = (sx_GetDouble("P_STK_INI")) + (sx_GetDouble("P_STK_QUA"))

            ' For the one mContrib value tested here, all six prices are shown multiplied by 1000.
            ' Grid1_AfterRowActivate divides by the same factor, so the two tests must stay
            ' identical. Example: P_VEN1E 2.5 shows as 2500 and comes back as mUnit1 2.5.
            If Trim(mContrib) = "599999990" Then
                mPriceCol = 1000
            Else
                mPriceCol = 1
            End If

            dr("Preço1") = sx_GetDouble("P_VEN1E") * mPriceCol
            dr("Preço2") = sx_GetDouble("P_VEN2E") * mPriceCol
            dr("Preço6") = sx_GetDouble("P_VEN6E") * mPriceCol
            dr("Preço3") = sx_GetDouble("P_VEN3E") * mPriceCol
            dr("Preço4") = sx_GetDouble("P_VEN4E") * mPriceCol
            dr("Preço5") = sx_GetDouble("P_VEN5E") * mPriceCol

            ' Keeps the physical record number with each row.
            dr("Recno") = sx_RecNo()

            DT1.Rows.Add(dr)

            sx_Skip(1)

            ' Trap EOF
            If Not sx_Eof() Then

                Select Case mQuickFilter
                    Case "Fam" : mProduct = Mid(sx_GetString("P_PRODUCT"), 1, mFind)
                    Case "Gen" : mProduct = Mid(sx_GetString("P_REF_GEN"), 1, mFind)
                    Case "Nom" : mProduct = Mid(sx_GetString("P_NAME"), 1, mFind)
                End Select

            End If

        Loop

        sx_Close()

        ' Clearing the source first makes the grid rebind to the refilled DT1.
        Grid1.DataSource = Nothing
        Grid1.DataSource = DT1

        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue

        Grid1.Focus()

        'Get first row
        If Grid1.Rows.Count > 0 Then

            ' Preselects the first row so a product is current once the list appears.
            Grid1.ActiveRow = Grid1.Rows(0)

            Grid1.Rows(0).Selected = True

        End If

        NicePanel1.AllowDrop = True

    End Function

    ''' <summary>
    ''' Toggles sOrcCliCode between widths mWid1 and mWid2, then refills its list to match the new
    ''' width. At mWid1 it shows code then name in NORVALIA1 order; otherwise it shows name then
    ''' code in NORVALIA2 order. Widening also blanks the value with 43 spaces.
    ''' </summary>
    Private Sub CliControl_Click(sender As Object, e As EventArgs) Handles CliControl.Click

        If sOrcCliCode.Width = mWid1 Then
            sOrcCliCode.Width = mWid2
            Me.CliControl.Location = New Point(mRig, mTop1)
            sOrcCliCode.Value = Space(43)
        Else
            xPosCli()
            sGen.Focus()
        End If

        sOrcCliCode.Items.Clear()

        XUSE(Dranovik1.fNORVALIA, "SHARE")

        If sOrcCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            ' Reads every client record from the top until end of file.
            Do While sx_Eof() = 0
                sOrcCliCode.Items.Add(sx_GetString("C_CLIENT") & sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sOrcCliCode.Items.Add(sx_GetString("C_NAME") & sx_GetString("C_CLIENT"))
                sx_Skip(1)
            Loop
        End If

        sx_Close()

    End Sub


    ''' <summary>
    ''' Sets the filter to generic reference before searching, so xShowProducts uses PCFPRO4 and
    ''' P_REF_GEN.
    ''' </summary>
    Private Sub sGen_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles sGen.SelectionChangeCommitted

        'Search Product
        mQuickFilter = "Gen"
        xShowProducts()

    End Sub

    ''' <summary>
    ''' Restores the stored client code and collapses the client list if it was left wide.
    ''' </summary>
    Private Sub sGen_Enter(sender As Object, e As EventArgs) Handles sGen.Enter

        sOrcCliCode.Value = mOrcCliCode

        If sOrcCliCode.Width = mWid2 Then xPosCli()

    End Sub

    ''' <summary>
    ''' Runs the same generic-reference search when Enter (character code 13) is typed.
    ''' </summary>
    Private Sub sGen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles sGen.KeyPress

        'Search Product
        If Asc(e.KeyChar) = Keys.Enter Then
            mQuickFilter = "Gen"
            xShowProducts()
        End If

    End Sub

    ''' <summary>
    ''' Empties the detail grid and U1–U6, then stores the active product code. It also stores its
    ''' six prices divided back by the same scale factor that xShowProducts applied.
    ''' </summary>
    Private Sub Grid1_AfterRowActivate(sender As Object, e As EventArgs) Handles Grid1.AfterRowActivate

        DT4.Clear()
        Grid4.DataSource = DT4
        Grid4.Refresh()

        U1.Text = ""
        U2.Text = ""
        U3.Text = ""
        U4.Text = ""
        U5.Text = ""
        U6.Text = ""

        mSelectedProduct = Grid1.ActiveRow.Cells("Produto").Value

        Dim mPriceCol As Object

        If Trim(mContrib) = "599999990" Then
            mPriceCol = 1000
        Else
            mPriceCol = 1
        End If

        mUnit1 = Grid1.ActiveRow.Cells("Preço1").Value / mPriceCol
        mUnit2 = Grid1.ActiveRow.Cells("Preço2").Value / mPriceCol
        mUnit3 = Grid1.ActiveRow.Cells("Preço3").Value / mPriceCol
        mUnit4 = Grid1.ActiveRow.Cells("Preço4").Value / mPriceCol
        mUnit5 = Grid1.ActiveRow.Cells("Preço5").Value / mPriceCol
        mUnit6 = Grid1.ActiveRow.Cells("Preço6").Value / mPriceCol

        If Trim(mBobId <> "") Then

            DT2.Clear()

            XUSE(Dranovik1.fPCFBOB, "SHARE")

            sx_SetOrder(sx_TagArea("PCFBOB3"))
            sx_Seek(mSelectedProduct)

            ' Starts at the seek on PCFBOB3 and reads while B_PRODUCT matches. Rows whose B_BOBINE
            ' contains "*" are skipped, and a row is kept only if B_QTY_INI minus B_CORTES is
            ' above zero. Example: 100 and 30 give Actual 70, while 50 and 50 give 0 and are left
            ' out.
            Do While sx_GetString("B_PRODUCT") = mSelectedProduct And Not sx_Eof()

                If InStr(sx_GetString("B_BOBINE"), "*") <= 0 Then

                    'Global definitions
                    Dim mAmoBeg = sx_GetDouble("B_QTY_INI")
                    Dim mCut = sx_GetDouble("B_CORTES")

                    'Calc available quantity
                    Dim mVal = mAmoBeg - mCut

                    If mVal > 0 Then

                        Dim dr As DataRow

                        dr = DT2.NewRow()

                        dr("Res") = sx_GetString("B_RES")
                        dr("Matricula") = sx_GetString("B_BOBINE")
                        dr("Inicial") = mAmoBeg
                        dr("Actual") = mVal

                        dr("Recno") = sx_RecNo()

                        DT2.Rows.Add(dr)

                    End If

                End If

                sx_Skip(1)

            Loop

            sx_Close()

            Grid2.DataSource = DT2

            If Grid2.Rows.Count > 0 Then
                ' Defaults the selected code to the first listed row, or to empty when none
                ' qualify.
                mMatricula = Grid2.Rows(0).Cells("Matricula").Value
            Else
                mMatricula = ""
            End If

            Dim mTotal As Integer = 0

            Dim x As Integer

            ' Sums Grid2 column 3 as integers. CInt rounds each cell first, so 70.6 adds 71, and a
            ' non-numeric cell text raises an error.
            For x = 0 To Grid2.Rows.Count - 1 Step 1
                Dim m = CInt(Grid2.Rows(x).Cells(3).Text)

                mTotal = mTotal + m

            Next

            sTot1.Text = mTotal
            sTot1.Refresh()

            Grid1.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Zeroes the adjustment value, gauge knob and mUnit and hides both controls before clearing
    ''' the item fields.
    ''' </summary>
    Private Sub btnClearItem_Click(sender As Object, e As EventArgs) Handles btnClearItem.Click

        sAdjust.Text = 0

        sGauge1.CircularGauges("Default").Knobs("Default").Value = 0

        mUnit = 0

        sGauge1.Visible = False
        sAdjust.Visible = False


        xClearItem()
        Grid1.Focus()

    End Sub

    ''' <summary>
    ''' Returns every item entry field to blank or zero and the delivery date to today. It also
    ''' leaves rbSelPrice with no option selected (-1). The client code is not touched.
    ''' </summary>
    Function xClearItem()

        sProduct.Text = ""
        sDesc1.Text = ""
        sQuant.Text = 0
        sUnit.Text = 0
        sDesct1.Text = 0
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        sDesctGlob.Text = 0
        sUnitCom.Text = 0
        sCusto.Text = 0
        sPrazoEnt.Text = 0
        sPrazoEntDt.Text = Today
        sObsInt.Text = ""
        sObsExt.Text = ""

        P1.Text = 0
        P2.Text = 0
        P3.Text = 0
        P4.Text = 0
        P5.Text = 0
        P6.Text = 0

        sSemDesc.Text = 0
        sDesconto.Text = 0
        sComDesc.Text = 0
        sLucro.Text = 0

        rbSelPrice.CheckedIndex = -1

    End Function

    ''' <summary>
    ''' Recalculation runs first so sUnitCom and sCusto reflect the current inputs before the margin
    ''' test.
    ''' </summary>
    Private Sub btnSaveItem_Click(sender As Object, e As EventArgs) Handles btnSaveItem.Click

        ' Update Item calculations
        xCalcItemDoOrc()

        '-------------------------------
        ' Store provisorial data
        '-------------------------------

        ' Trap errors
        Dim ErrProd
        ErrProd = ""

        Dim ErrCli
        ErrCli = ""

        Dim ErrQuant
        ErrQuant = ""

        Dim ErrPrice
        ErrPrice = ""

        ' Trap empty product code
        If Len(Trim(sProduct.Text)) = 0 Then
            ErrProd = "Falta código de Produto"
        End If

        ' Trap empty Client code
        If Len(Trim(sOrcCliCode.Value)) = 0 Then
            ErrCli = "Falta código de Cliente"
        End If

        ' For this mContrib value a quantity of 1 only warns; it does not stop the save.
        If Trim(Dranovik1.mContrib) = "599999990" Then
            If sQuant.Text = 1 Then
                MsgBox("Atenção: quantidade = 1", MsgBoxStyle.Exclamation)
            End If
        End If

        ' Trap zero quantity
        If CDbl(sQuant.Text) < 1 Then
            ErrQuant = "Quantidade tem de ser maior ou igual a 1"
        End If

        ' Trap empty unit price
        If CDbl(sUnit.Text) <= 0 Then
            ErrPrice = "Preço Unitário tem de ser maior que zero"
        End If

        ' Output any container error
        If Len(Trim(ErrProd & ErrCli & ErrQuant & ErrPrice)) > 0 Then
            ' All messages appear in one box and any error stops the save. A missing client code
            ' also clears the item fields.
            MsgBox("Erro:" & ErrProd & vbCrLf & ErrCli & vbCrLf & ErrQuant & vbCrLf & ErrPrice & vbCrLf, MsgBoxStyle.Critical)
            If Len(Trim(ErrCli)) <> 0 Then
                xClearItem()
                Grid1.Focus()
                Exit Sub
            Else
                Exit Sub
            End If
        End If

        ' Margem menor ou igual a 0
        If (1 - (sCusto.Text / sUnitCom.Text)) * 100 < 0 Then
            If InputBox("Margem menor ou igual a zero? Introduza palavra passe especial:", "").ToUpper() = "PORTO" Then
                MsgBox("Margem menor ou igual a zero foi autorizada!", MsgBoxStyle.Exclamation, mSystemName)
            Else
                MsgBox("Palavra passe inválida!", MsgBoxStyle.Critical, mSystemName)
                Exit Sub
            End If
        Else
            ' Between zero and 5% the PCFSYS_Pede_Password dialog must leave mAutorizado True,
            ' otherwise the save stops. mVal1, mVal2 and mMsg are set before the dialog opens.
            Dim mMarg = 5
            'Margem menor que 5%
            If (1 - (sCusto.Text / sUnitCom.Text)) * 100 < mMarg Then
                mVal1 = 0
                mVal2 = 0
                mMsg = "Margem menor que " & mMarg & "%"
                mAutorizado = False
                Dim fPassword As New PCFSYS_Pede_Password
                fPassword.ShowDialog()
                If Not mAutorizado Then Exit Sub
            End If
        End If

        ' Open file 
        mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        ' Update it
        sx_AppendBlank()
        ' The file is opened exclusively and the blank record appended just before stays current,
        ' so each put writes into it. Commit happens before close.
        sx_PutString("OPER", mOper)
        sx_PutDateString("ORC_DT", Today.ToShortDateString)
        sx_PutString("ORC_HR", Now.ToShortTimeString)
        sx_PutString("CLIENTE", sOrcCliCode.Value)
        sx_PutString("CLI_NM", mOrcCliName)
        sx_PutString("PRODUTO", sProduct.Text)
        sx_PutString("EMBALA", sEmbala.Value)
        sx_PutString("DESC1", sDesc1.Text)
        sx_PutDouble("QUANT", sQuant.Text)
        sx_PutDouble("UNIT", sUnit.Text)
        sx_PutDouble("DESCT1", sDesct1.Text)
        sx_PutDouble("DESCT2", sDesct2.Text)
        sx_PutDouble("DESCT3", sDesct3.Text)
        sx_PutDouble("DESCT4", sDesct4.Text)
        sx_PutString("OBS", sObsInt.Text)
        sx_PutString("OBS_EXT", sObsExt.Text)
        sx_PutDouble("CUSTO", sCusto.Text)
        sx_PutDouble("PRAZO", sPrazoEnt.Text)
        sx_PutString("DEC", mDec)
        sx_Commit()
        sx_Close()

        ' Update Grid
        xShow_Orcam()

        ' Clear fields once stored
        xClearItem()
        ' Once an item is saved, the client cannot be changed for further items.
        sOrcCliCode.Enabled = False

    End Sub

    ''' <summary>
    ''' Resets the search filter before the form is disposed.
    ''' </summary>
    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click

        mQuickFilter = ""

        Me.Dispose()

    End Sub

End Class
