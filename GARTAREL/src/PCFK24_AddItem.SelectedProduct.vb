' Fills the add-item form from the product chosen in mSelectedProduct and lets the user spread
' half the price of bobbins into the unit price. Each table access follows the same sequence: XUSE
' opens the table, sx_SetOrder and sx_Seek position it, the sx_Get calls read the current record,
' and sx_Close releases it before the next table is opened. Product, prices, tax and discounts are
' held in shared Dranovik1 fields, which other modules also read and write. NicePanel5 holds the
' bobbin dilution prompt, and btnCustoBobs opens it.
Imports System.Drawing.Imaging
Imports Microsoft.Office.Interop
Imports System.Math
Imports PureComponents.NicePanel
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinMaskedEdit
Imports PureComponents.EntrySet
Imports Apollo.ApolloAPI
Partial Public Class PCFK24_AddItem
    Inherits System.Windows.Forms.Form

#Region "VARIAVEIS LOCAIS"

#End Region

    ''' <summary>
    ''' Looks up the product through index tag PCFPRO1. If the product is not found, it closes the
    ''' table, warns the user, returns focus to sProduct and exits before any later step runs.
    ''' </summary>
    Public Function xCopyRecord()
        XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(mSelectedProduct)

        Dim mName, mCabo, mWarn As Object

        If sx_Eof() = 0 Then
            Dranovik1.mProduct = sx_GetString("P_PRODUCT")
            mName = sx_GetString("P_NAME")
            mPmc = sx_GetDouble("P_EPMC")
            Dranovik1.mTaxaIva = sx_GetDouble("P_IVA")

            Dranovik1.mUnit = sx_GetDouble("P_VEN1E")
            Dranovik1.mUnit2 = sx_GetDouble("P_VEN2E")
            Dranovik1.mUnit3 = sx_GetDouble("P_VEN3E")
            Dranovik1.mUnit4 = sx_GetDouble("P_VEN4E")
            Dranovik1.mUnit5 = sx_GetDouble("P_VEN5E")
            Dranovik1.mUnit6 = sx_GetDouble("P_VEN6E")

            mCabo = sx_GetString("P_CABO")
            mWarn = sx_GetString("P_WARN")
            Dranovik1.mDesctCd = sx_GetString("P_DESCT_CD")
            mEcovalorUnit = sx_GetDouble("P_ECOVALOR")
            sx_Close()

            ' The ecovalor table is searched on the first 12 characters of the product code, so
            ' the lookup works even when the full code is longer.
            XUSE(Dranovik1.fPCFECO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFECO1"))
            sx_Seek(Mid(Dranovik1.mProduct, 1, 12))
            ' Walks the ecovalor rows in index order and keeps the last E_ECOVALOR whose E_FROM
            ' date string sorts before mOrcDt. The loop stops at another product, at a later-dated
            ' row, or at end of file. If no row qualifies, P_ECOVALOR from the product record
            ' remains.
            Do While sx_GetString("E_PRODUCT") = Mid(Dranovik1.mProduct, 1, 12) And Dranovik4.DTOS(mOrcDt) > Dranovik4.DTOS(Dranovik4.xx_GetDateString("E_FROM")) And sx_Eof() = 0
                mEcovalorUnit = sx_GetDouble("E_ECOVALOR")
                sx_Skip(1)
            Loop
            sx_Close()
            ' This call runs before the discount boxes are filled from Dranovik1.mDesct1 to
            ' mDesct4.
            Dranovik2.xDescon("C", Dranovik1.mCliCode, Dranovik1.mProduct)

            If mEcovalorUnit > 0 Then
                sDesc2.Text = "Ecovalor: " & Format(mEcovalorUnit, "###.###") & " Euros/unidade"
            End If

            sProduct.Text = Dranovik1.mProduct
            sDesc1.Text = mName
            sUnit.Text = Dranovik1.mUnit
            sQuant.Text = 1
            sDesct1.Text = Dranovik1.mDesct1
            sDesct2.Text = Dranovik1.mDesct2
            sDesct3.Text = Dranovik1.mDesct3
            sDesct4.Text = Dranovik1.mDesct4
            sCusto.Text = mPmc
            sTaxaIva.EditText = Dranovik1.mTaxaIva
            ' The quantity box was just set to 1, so mLiq starts equal to the unit price. For
            ' example, a unit price of 2.5 gives 2.5.
            Dranovik1.mLiq = sQuant.Text * Dranovik1.mUnit

            ' Only a P_CABO value of "S" shows the packaging controls. Any other value leaves
            ' their visibility unchanged and clears sKm.
            If mCabo = "S" Then
                lblEmbala.Visible = True
                sEmbala.Visible = True
                sKm.Visible = True
            Else
                sKm.CheckedValue = False
            End If

        Else
            sx_Close()
            MsgBox("Produto não existe")
            sProduct.Focus()
            Exit Function
        End If

        ' A bobbin line reads record number mRecNo directly. This overwrites sDesc2, including any
        ' ecovalor text written above.
        If Trim(Dranovik1.mBobId) <> "" Then
            XUSE(Dranovik1.fPCFBOB, "SHARE")
            sx_Go(mRecNo)
            sDesc2.Text = sx_GetString("B_BOBINE")
            sDesc3.Text = sx_GetString("B_LOCAL")
            sx_Close()
        End If

        ' Keeps the catalogue unit price before any dilution applied in btnYes_Click.
        xOriginalUnit = Dranovik1.mUnit

        If Trim(mWarn) <> "" Then
            MsgBox(mWarn)
        End If

        xUnProtect()
        NicePanel1.Focus()
        sQuant.Focus()
    End Function

    Private Sub sDesct1_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sDesct1.Change
        ' A blank first discount becomes 0. Any edit to the first discount resets the other three
        ' discounts to zero.
        If Len(Trim(sDesct1.Text)) = 0 Then
            sDesct1.Text = 0
        End If

        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0

        sDesct1.Refresh()
        sDesct2.Refresh()
        sDesct3.Refresh()
        sDesct4.Refresh()
    End Sub

    Private Sub PCFK24_AddItem_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Me.sProduct.Focus()
    End Sub

    Private Sub btnNewProd_Click(sender As Object, e As EventArgs) Handles btnNewProd.Click
        Dim x As New PCFPRO_Novo
        x.ShowDialog()
    End Sub

    Private Sub btnNo_Click(sender As Object, e As EventArgs) Handles btnNo.Click
        Me.NicePanel5.Visible = False
    End Sub

    Private Sub btnYes_Click(sender As Object, e As EventArgs) Handles btnYes.Click
        Dim mNewPrice As Object = 0.0
        Dim mPmc As Object = 0.0
        ' Builds the bobbin product code from "99", characters 2 to 4 of sBobine, and "0000". For
        ' example, "A123" gives "991230000".
        Dim mBobinId As Object = "99" & Mid(sBobine.Value, 2, 3) & "0000"

        XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(mBobinId)

        If sx_Eof() = 0 Then
            mNewPrice = sx_GetDouble("P_VEN1E")
            mPmc = sx_GetDouble("P_EPMC")
            sx_Close()

            Dim mCurrentUnit As Object = Me.sUnit.Text
            ' Half of one bobbin's price is spread over the line quantity and then multiplied by
            ' the number of bobbins. For example, a price of 40, quantity 10 and 2 bobbins give 20
            ' / 10 * 2 = 4, so a unit price of 5 becomes 9.
            Dim mNewUnit As Object = mCurrentUnit + ((mNewPrice / 2) / Me.sQuant.Text) * Me.sQtyBobs.Text
            Dim mDiff As Object = ((mNewPrice / 2) / Me.sQuant.Text) * Me.sQtyBobs.Text

            Dranovik1.mMsg = "50% do preço de " & LTrim(Str(Me.sQtyBobs.Text)) & " bobine(s) (" & Trim(Format(Me.sQtyBobs.Text * mNewPrice, "###,##0.00")) & ") vai ser diluido" & vbCrLf
            Dranovik1.mMsg = Dranovik1.mMsg & "no preço unitário, aumentando-o em " & Trim(Format(mDiff, "###,##0.00000")) & " para " & Trim(Format(mNewUnit, "###,##0.00000")) & vbCrLf
            Dranovik1.mMsg &= "Aceita este novo valor?"

            ' A Yes answer writes the new unit price and logs the old and new values. A No answer
            ' logs the refusal and leaves the unit price as it was.
            If MsgBox(Dranovik1.mMsg, vbYesNo) = vbYes Then
                Me.sUnit.Text = mNewUnit
                Dim mLogText As Object = Trim(Format(mCurrentUnit, "###,###.#####")) & " -> " & Trim(Format(mNewUnit, "###,###.#####"))
                Dranovik3.xLog(Dranovik1.mOper, "DILUIR", "PREÇO UNITÁRIO", Dranovik1.mNumber, Dranovik1.mCliCode, Me.sProduct.Text, mLogText)
            Else
                mNewPrice = 0.0
                mPmc = 0.0
                Dranovik3.xLog(Dranovik1.mOper, "DILUIR", "PREÇO UNITÁRIO", Dranovik1.mNumber, Dranovik1.mCliCode, Me.sProduct.Text, "NÃO CONFIRMOU")
            End If

            Me.NicePanel5.Visible = False
        Else
            MsgBox(mBobinId & " NÃO EXISTE", MsgBoxStyle.Critical)
            sx_Close()
        End If

        ' The cost button is hidden after every outcome. It reappears only through
        ' sEmbala_SelChange.
        Me.btnCustoBobs.Visible = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Dim x = 1
    End Sub

    Private Sub btnCustoBobs_Click(sender As Object, e As EventArgs) Handles btnCustoBobs.Click
        Me.NicePanel5.Visible = True
    End Sub

    Private Sub sEmbala_SelChange(sender As Object, e As EventArgs) Handles sEmbala.SelectionChanged
        ' The bobbin cost button is offered only when the packaging value is "BOB".
        If Me.sEmbala.Value = "BOB" Then
            Me.btnCustoBobs.Visible = True
        Else
            Me.btnCustoBobs.Visible = False
        End If
    End Sub
End Class
