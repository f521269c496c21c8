Imports GARTAREL.Lasernet1
Imports GARTAREL.Lasernet2
Imports GARTAREL.LasernetX
Imports Apollo.ApolloAPI
Imports C1.Win.C1FlexGrid

' xShowEncs, which PCF120 calls and did not hold: fills Grid3 with the document client's open order lines,
' the columns as PCF125_Transfere.xShowEncs fills them (0 empty, 1 tick, 2 product, 3 description, 4 ordered,
' 5 delivered, 6 outstanding, 7 quantity to move, 8 net unit price, 9 order number, 10 record number).
Partial Class PCF120

    Public Function xShowEncs()
        Grid3.Rows.Count = 1
        XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL4"))
        ' PCFICL4 starts with the status and then the client, so the client's open lines are together.
        sx_Seek("A" & mCliCode)
        Do While sx_Eof() = 0 AndAlso sx_GetString("I_CLIENT") = mCliCode AndAlso sx_GetString("I_STATUS") = "A"
            Dim xQuant As Double = sx_GetDouble("I_QUANT"), xEntregue As Double = sx_GetDouble("I_ENTREGUE")
            xCalcItem(xQuant - xEntregue, sx_GetDouble("I_UNIT"), sx_GetDouble("I_DESCT"), sx_GetDouble("I_DESCT2"), sx_GetDouble("I_DESCT3"), _
                      sx_GetDouble("I_DESCT4"), sx_GetString("I_IVA_TP"), sx_GetDouble("I_IVA"), sx_GetString("I_MOEDA"), sx_GetDouble("I_CAMBIO"))
            Grid3.AddItem(vbTab & CStr(False) & vbTab & sx_GetString("I_PRODUCT") & vbTab & sx_GetString("I_DESC_1") & vbTab _
                          & Format(xQuant, "###,##0") & vbTab & Format(xEntregue, "###,##0") & vbTab & Format(xQuant - xEntregue, "###,##0") & vbTab _
                          & Format(0, "###,##0") & vbTab & Format(mUnitAfterDiscount, If(mDec = 5, "###,##0.00000", "##,###,##0.00")) & vbTab _
                          & sx_GetString("I_NUMBER") & vbTab & sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
    End Function

End Class
