' Drives an order-needs analysis for this order-generation form, plus its print path. The needs
' analysis reads every product and totals two kinds of open order lines for it. It writes the
' resulting need into the product's record in the PCFCAP table, then reloads the virtual-order
' view. The print path copies a template table into a temporary report table and optionally keeps
' only the rows marked as selected. It then checks that the report file exists before opening the
' print dialog.
Imports Apollo.ApolloAPI
Imports System.IO

Partial Public Class PCFF50_Gera_Encomenda
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks before replacing grid content, but only when the grid has more than one row, since a
    ''' single row is treated as empty; answering No leaves everything untouched.
    ''' </summary>
    Public Function xAnaliseNecessidades()

        Dim newVar As Object
        If Grid1.Rows.Count > 1 Then
            newVar = MsgBox("Vai eliminar os dados correntemente no ecrã. Confirme, por favor", MsgBoxStyle.YesNo, mSystemName)
            If newVar = vbNo Then
                Exit Function
            End If
        End If

        ' Runs before any table is opened here, so its results are in place when the per-product
        ' pass starts.
        xAnalisaNecessidades()
        Label1.Text() = "Gera Encomenda Virtual"
        Label1.Refresh()

        Dim fPCFPRO As Object
        fPCFPRO = XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        Dim xRecsPro As Object
        xRecsPro = sx_RecCount()

        Dim fPCFCAP As Object
        ' PCFCAP is the only table opened read-write because it is the only one this method writes
        ' to.
        fPCFCAP = XUSE(Dranovik1.fPCFCAP, "RW")
        sx_SetOrder(sx_TagArea("PCFCAP1"))

        Dim fPCFICL As Object
        fPCFICL = XUSE(Dranovik1.fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL8"))

        Dim fPCFEIT As Object
        fPCFEIT = XUSE(Dranovik1.fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT8"))

        Dim fNORVALIA As Object
        fNORVALIA = XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        sx_Select(fPCFPRO)
        sx_GoTop()

        Dim X As Object
        X = 0
        Dim xUpd As Object
        xUpd = 0

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Step = 10
        UltraProgressBar1.Maximum = 0
        ' Maximum is first reset to zero, then set to the product record count, so that X, which
        ' counts visited products, fills the bar exactly once.
        UltraProgressBar1.Maximum = xRecsPro

        Do While sx_Eof() = 0
            X = X + 1
            UltraProgressBar1.Value() = X
            UltraProgressBar1.Refresh()

            mProduct = sx_GetString("P_PRODUCT")
            Dim xName As Object
            xName = sx_GetString("P_NAME")

            Dim xRefGen As Object
            xRefGen = sx_GetString("P_REF_GEN")
            Dim xStkIni As Object
            ' Starting stock includes both the initial and the P_STK_QUA quantities.
            xStkIni = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")

            Dim xOrder As Object
            xOrder = sx_GetDouble("P_ORDER")
            Dim xStkMin As Object
            xStkMin = sx_GetDouble("P_STK_MIN")
            Dim xStklicit As Object

            'Analisa compras
            sx_Select(fPCFICL)
            ' Keys are status "A" followed by the product code; the loop stops at the first record
            ' whose status or product differs, or at end of file.
            sx_Seek("A" & mProduct)
            xStklicit = 0

            Dim xSay As Object
            Do While sx_GetString("I_STATUS") = "A" And sx_GetString("I_PRODUCT") = mProduct And sx_Eof() = 0
                ' With the exclusion box ticked, a line counts only if its client is missing from
                ' NORVALIA or has C_STATUS "A"; other clients' lines are skipped.
                If cbExclude.Checked = True Then

                    Dim xCode As Object
                    xCode = sx_GetString("I_CLIENT")
                    sx_Select(fNORVALIA)
                    sx_Seek(xCode)

                    If sx_Eof() <> 0 Then
                        xSay = "s"
                    ElseIf sx_GetString("C_STATUS") = "A" Then
                        xSay = "s"
                    Else
                        xSay = "n"
                    End If
                    ' Reselects PCFICL before reading quantities and skipping, because those calls
                    ' act on the selected work area.
                    sx_Select(fPCFICL)
                    If xSay = "s" Then
                        xStklicit = xStklicit + (sx_GetDouble("I_QUANT") - sx_GetDouble("I_ENTREGUE"))
                    Else
                        'Nada a fazer
                    End If
                Else
                    xStklicit = xStklicit + (sx_GetDouble("I_QUANT") - sx_GetDouble("I_ENTREGUE"))
                End If
                sx_Skip(1)
            Loop

            'Analisa compras Não fechadas
            Dim xStkToFech As Object
            xStkToFech = 0

            sx_Select(fPCFEIT)
            sx_Seek("A" & mProduct)
            Do While sx_GetString("I_STATUS") = "A" And sx_GetString("I_PRODUCT") = mProduct And sx_Eof() = 0
                ' Lines flagged "X" in I_FECHO count as closed and add nothing.
                If sx_GetString("I_FECHO") <> "X" Then
                    xStkToFech = xStkToFech + (sx_GetDouble("I_QUANT") - sx_GetDouble("I_ENTREGUE"))
                End If
                sx_Skip(1)
            Loop

            Dim xNecessidades As Object
            xNecessidades = (xStkMin - (xStkIni + xStkToFech)) - xStklicit

            Dim xStk1 As Object
            xStk1 = sx_GetDouble("C_STK1")

            Dim xStk2 As Object
            xStk2 = sx_GetDouble("C_STK2")

            Dim xStk3 As Object
            xStk3 = sx_GetDouble("C_STK3")

            Dim xStk4 As Object
            xStk4 = sx_GetDouble("C_STK4")

            Dim xStk5 As Object
            xStk5 = sx_GetDouble("C_STK5")

            Dim xStk6 As Object
            xStk6 = sx_GetDouble("C_STK6")

            Dim xStk7 As Object
            xStk7 = sx_GetDouble("C_STK7")

            Dim xStk8 As Object
            xStk8 = sx_GetDouble("C_STK8")

            Dim xStk9 As Object
            xStk9 = sx_GetDouble("C_STK9")

            sx_Select(fPCFCAP)
            sx_Seek(mProduct)
            If sx_Eof() = 0 Then
                ' Locks the matched record before writing; a product with no PCFCAP record is
                ' silently skipped.
                sx_Rlock(sx_RecNo())

                ' Only C_STK1 is written, and it is overwritten on each run rather than
                ' accumulated.
                sx_PutDouble("C_STK1", xNecessidades)

                sx_Commit()

                ' xUpd counts only the products with a positive need.
                If xNecessidades > 0 Then
                    xUpd = xUpd + 1
                End If

            End If

            ' The product table must be reselected so that the skip advances the outer loop and
            ' not a detail table.
            sx_Select(fPCFPRO)
            sx_Skip(1)
        Loop

        ' All work areas are closed before the view reloads, so the reload has to open its own
        ' tables.
        sx_CloseAll()
        UltraProgressBar1.Value() = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        Label1.Text() = "Finished"
        Label1.Refresh()

        xLoadEncVirtual()

    End Function

    Private Sub miAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Adiciona um item")
        Exit Sub
    End Sub

    Private Sub miMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Modifica um item")
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify"
    End Sub

    Private Sub miDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Delete um item")
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete"
    End Sub

    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click
        NicePanel3.Visible = True
    End Sub

    ''' <summary>
    ''' Builds the report table, then hides the print options panel. It stops with a message if the
    ''' report file is missing, because the print dialog needs it.
    ''' </summary>
    Public Function xPrintVirtual()

        xCriaTemp()
        xExtraidados()

        NicePanel3.Visible = False

        'Cabeçalho
        mReport = mPath8 & "CR_PCFF14.rpt"
        If System.IO.File.Exists(mReport) = False Then
            MsgBox("Mapa " & mReport & " não existe!", MsgBoxStyle.Critical, mSystemName)
            Exit Function
        End If

        mSubRep = ""
        mChangeSeq = True

        mRepName = sMapName.Text

        Dim fPrint As New CRPrint
        fPrint.ShowDialog()
        fPrint.Dispose()

    End Function

    Public Function xCriaTemp()

        Dim aPath8 As Object
        aPath8 = mTempFolder & "T0000F14.DBF"

        Dim bPath8 As Object
        bPath8 = mTempFolder & "F0000F14.DBF"
        ' Overwrites any earlier copy, so each print starts from the empty template.
        System.IO.File.Copy(aPath8, bPath8, True)

    End Function

    ''' <summary>
    ''' When "all" is chosen, the fresh copy is left as it is; otherwise, rows whose SEL is zero are
    ''' deleted.
    ''' </summary>
    Public Function xExtraidados()

        'Pergunto os seleciondos ou tdos
        If rbSelected.Checked = True Then
            Dim xTempData As Object
            ' Opened exclusively, since packing rewrites the table file.
            xTempData = sx_Use(mTempFolder & "F0000F14", "TempRep", OPEN_EXCLUSIVE, SDEFOX)
            sx_GoTop()
            Do While sx_Eof() = 0
                If sx_GetInteger("SEL") = 0 Then
                    sx_Delete()
                End If
                sx_Skip(1)
            Loop
            ' Packing physically removes the rows marked for deletion, so the report never sees
            ' them.
            sx_Pack()
            sx_Commit()
            sx_Close()
        End If

    End Function

End Class
