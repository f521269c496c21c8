' Shows the stock capacities of one product. The load handler reads the product's code, name,
' references and minimum stock from the product table, fills the header, then runs five loaders in
' a fixed order. xCarregaCapacidades finds the product's capacity row, creating one if needed, and
' shows nine slots. The product values live in form fields that the loaders share.
Imports Apollo.ApolloAPI
Partial Public Class PCFPRO_Capacidades
    Inherits System.Windows.Forms.Form

    Private Sub PCFPRO_Capacidades_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The record position is copied before the table is opened so that sx_Go lands on that
        ' product.
        mLocalPointer = mPointerP2
        XUSE(fPCFPRO, "SHARE")
        sx_Go(mLocalPointer) 'Aponta para o registo de produtos
        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")
        mMovex = sx_GetString("P_REF")
        mSAPCode = sx_GetString("P_SAP_CODE") '(*)
        ' With this pattern 12500 shows as 12,500 under comma grouping, and a zero minimum leaves
        ' nothing after the colon.
        sStkMin.Text = " Stock Minimo: " & Format(sx_GetDouble("P_STK_MIN"), "#,###,###")
        ' The product table is closed here, before the loaders open their own tables.
        sx_Close()
        NicePanel1.HeaderText = Trim(mProduct)
        lblProdNm.Text = Trim(mProdName)
        If mSmallScreen = True Then Me.WindowState = FormWindowState.Maximized
        ' Capacities must load first because they use mProduct, mMovex and mSAPCode read above.
        xCarregaCapacidades()
        xLoadEncCli()   'abrir encomendas Clientes
        xLoadEncFor()   'Abrir Encoemndas Forneccedores
        xCalcStockBobines()
        xSugest()
    End Sub

    Private Sub btnReturn_Click(sender As Object, e As EventArgs)
        Me.Dispose()
    End Sub

    Function xCarregaCapacidades()
        XUSE(fPCFCAP, "RW")
        sx_SetOrder(sx_TagArea("PCFCAP1"))
        sx_Seek(mProduct)
        ' When the product has no capacity row, a new one is committed with nine preset slot
        ' names, so the reads below always have a record.
        If sx_Eof() Then
            sx_AppendBlank()
            sx_PutString("C_PRODUCT", mProduct)
            sx_PutString("C_REF", mMovex)
            sx_PutString("C_SAP_CODE", mSAPCode)
            sx_PutString("C_BOB1", "BOBINES16")
            sx_PutString("C_BOB2", "BOBINES14")
            sx_PutString("C_BOB3", "BOBINES13")
            sx_PutString("C_BOB4", "BOBINES12")
            sx_PutString("C_BOB5", "BOBINES10")
            sx_PutString("C_BOB6", "BOBINES08")
            sx_PutString("C_BOB7", "BOBINES06")
            sx_PutString("C_BOB8", "PALETES")
            sx_PutString("C_BOB9", "S/CODIGO")
            sx_Commit()
        End If
        sDescr1.Text = sx_GetString("C_BOB1")
        ' Each double becomes Text through implicit string conversion, and the same four-field
        ' pattern repeats for slots 1 to 9.
        sCap1.Text = sx_GetDouble("C_CAP1")
        sMin1.Text = sx_GetDouble("C_MIN1")
        sStk1.Text = sx_GetDouble("C_STK1")

        sDescr2.Text = sx_GetString("C_BOB2")
        sCap2.Text = sx_GetDouble("C_CAP2")
        sMin2.Text = sx_GetDouble("C_MIN2")
        sStk2.Text = sx_GetDouble("C_STK2")

        sDescr3.Text = sx_GetString("C_BOB3")
        sCap3.Text = sx_GetDouble("C_CAP3")
        sMin3.Text = sx_GetDouble("C_MIN3")
        sStk3.Text = sx_GetDouble("C_STK3")

        sDescr4.Text = sx_GetString("C_BOB4")
        sCap4.Text = sx_GetDouble("C_CAP4")
        sMin4.Text = sx_GetDouble("C_MIN4")
        sStk4.Text = sx_GetDouble("C_STK4")

        sDescr5.Text = sx_GetString("C_BOB5")
        sCap5.Text = sx_GetDouble("C_CAP5")
        sMin5.Text = sx_GetDouble("C_MIN5")
        sStk5.Text = sx_GetDouble("C_STK5")

        sDescr6.Text = sx_GetString("C_BOB6")
        sCap6.Text = sx_GetDouble("C_CAP6")
        sMin6.Text = sx_GetDouble("C_MIN6")
        sStk6.Text = sx_GetDouble("C_STK6")

        sDescr7.Text = sx_GetString("C_BOB7")
        sCap7.Text = sx_GetDouble("C_CAP7")
        sMin7.Text = sx_GetDouble("C_MIN7")
        sStk7.Text = sx_GetDouble("C_STK7")

        sDescr8.Text = sx_GetString("C_BOB8")
        sCap8.Text = sx_GetDouble("C_CAP8")
        sMin8.Text = sx_GetDouble("C_MIN8")
        sStk8.Text = sx_GetDouble("C_STK8")

        sDescr9.Text = sx_GetString("C_BOB9")
        sCap9.Text = sx_GetDouble("C_CAP9")
        sMin9.Text = sx_GetDouble("C_MIN9")
        sStk9.Text = sx_GetDouble("C_STK9")
        sx_Close()
    End Function

End Class
