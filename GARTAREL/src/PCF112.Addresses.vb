Imports Apollo

Partial Public Class PCF112
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    Private Sub btnSede_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSede.Click
        ' Fills the delivery fields from the client's own address fields and sets the local code
        ' to "00" in both the list and the delivery box.
        sLocal.EditText = "00"
        sEntregaLocal.Text = "00"
        sEntregaAddr1.Text = sAddr1.Text
        sEntregaAddr2.Text = sAddr2.Text
        sEntregaCity.Text = sCity.Text
        sEntregaPostal.Text = sPostal.Text
        sEntregaPtlNm.Text = sPtlNm.Text
        sEntregaCountry.Text = sCountry.Text
    End Sub

    ''' <summary>
    ''' Refills the sLocal list with one row per delivery record of mCliCode, showing its code and
    ''' first address line.
    ''' </summary>
    Function xLoadEndereços()
        Dim mCount

        sLocal.Clear()
        sLocal.AllHeaderCaptions = "Cod;Local"


        ' The table is opened shared so other workstations can keep using it.
        XUSE(fPCFALT, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFALT1"))
        ApolloAPI.sx_Seek(mCliCode)
        mCount = 0
        ' The PCFALT1 order keeps each client's records next to each other, so reading stops at
        ' the first record of another client or at end of file.
        Do While ApolloAPI.sx_GetString("A_CLIENT") = mCliCode And ApolloAPI.sx_Eof = 0
            sLocal.AddRow()
            sLocal.ItemText(mCount, 0) = ApolloAPI.sx_GetString("A_LOCAL")
            sLocal.ItemText(mCount, 1) = ApolloAPI.sx_GetString("A_ADDR_1")
            mCount += 1
            ApolloAPI.sx_Skip(1)
        Loop
        ApolloAPI.sx_Close()
        ' Shows at most 20 rows at once, so 35 records show 20 rows and 7 records show 7.
        sLocal.MaxVisible = IIf(mCount > 20, 20, mCount)

    End Function

    Private Sub sMoeda_SelChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMoeda.SelChange
        ' The exchange-rate field is hidden only for EUR and shown for any other currency.
        If sMoeda.EditText = "EUR" Then
            sCambio.Visible = False
        Else
            sCambio.Visible = True
        End If
    End Sub

    Private Sub btnSaveCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCli.Click
        XUSE(fNORVALIA, "RW")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA1"))
        ApolloAPI.sx_Seek(mCliCode)
        ' If no record matches mCliCode, nothing is written, but the table is still closed.
        If ApolloAPI.sx_Found() = True Then
            ApolloAPI.sx_PutString("C_SIN", sSin.Text)
            ApolloAPI.sx_PutString("C_ADDR_1", sAddr1.Text)
            ApolloAPI.sx_PutString("C_ADDR_2", sAddr2.Text)
            ApolloAPI.sx_PutString("C_CITY", sCity.Text)
            ApolloAPI.sx_PutString("C_POSTAL", sPostal.Text)
            ApolloAPI.sx_PutString("C_PTL_NM", sPtlNm.Text)
            ApolloAPI.sx_PutString("C_COUNTRY", sCountry.Text)
            ApolloAPI.sx_PutString("C_PHONE1", sPhone.Text)
            ApolloAPI.sx_PutString("C_PHONE2", sFax.Text)
            ' The e-mail is stored in lower case in the third phone field.
            ApolloAPI.sx_PutString("C_PHONE3", sEmail.Text.ToLower)
            ApolloAPI.sx_PutString("C_PHONE4", sMovel.Text)
            ApolloAPI.sx_Commit()
        End If
        ApolloAPI.sx_Close()

    End Sub
End Class
