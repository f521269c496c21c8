' Routes the product list form's context-menu items, toolbar tools and buttons to their actions.
' Most handlers arm a grid mode: they give Grid2 a solid, dark-sea-green focus highlight that
' shows only while the grid has focus, store an action name in mFunction and set mGridActive,
' without running the action themselves. Other handlers open a report or tool form, change the
' listing order through mSeqP and Show_Data, or start a search by setting mFindInd before calling
' xPesquisa. The toolbar handler maps tool keys to the same modes, sometimes under a different
' name, and passes any key it does not match to xToolBar1Click.
Imports VB = Microsoft.VisualBasic
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid

Partial Public Class PCFPRO_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Arms the orders mode. With these three Grid2 style settings the highlighted cell is drawn
    ''' only while the grid holds input focus, and this menu handler does not move focus to the
    ''' grid, unlike the btn handlers further down.
    ''' </summary>
    Private Sub xiEnc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiEnc.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Orders"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Stores the short code "Orc", the same value that the toolbar key "Orçamentos" and
    ''' btnOrc_Click store, so all three entry points reach one mode.
    ''' </summary>
    Private Sub xiOrc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiOrc.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Orc"
        mGridActive = True
    End Sub

    Private Sub xiBob_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiBob.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Bobines"
        mGridActive = True
    End Sub

    Private Sub xiTrans_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiTrans.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        ' The mode name keeps its accented spelling, so any comparison against mFunction must use
        ' exactly the same string.
        mFunction = "Transacções"
        mGridActive = True
    End Sub

    Private Sub xiArm_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiArm.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        ' Stores "Warehouse", the same mode that the toolbar key "Armazens" selects.
        mFunction = "Warehouse"
        mGridActive = True
    End Sub

    Private Sub xiPrintPrc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiPrintPrc.Click
        ' Opened modally: ShowDialog blocks this handler until the price-printing form is closed,
        ' and the list is not reloaded here afterwards.
        Dim PrintPrc as New GARTAREL.PCFMAP_PRO_Imprime_Preços()
        PrintPrc.ShowDialog()
    End Sub

    Private Sub xiPrintStk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiPrintStk.Click
        Dim PrintStk as New GARTAREL.PCFMAP_PRO_Imprime_Stocks()
        PrintStk.ShowDialog()
    End Sub

    Private Sub xiPrintStkMin_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiPrintStkMin.Click
        Dim Printminimos as New GARTAREL.PCFMAP_PRO_Minimos()
        Printminimos.ShowDialog()
    End Sub

    Private Sub xiPrintStkArm_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiPrintStkArm.Click
        Dim PrintStk as New GARTAREL.PCFMAP_PRO_Stocks_Armazem()
        PrintStk.ShowDialog()
    End Sub

    Private Sub xiPrintEcovalores_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiPrintEcovalores.Click
        Dim PrintEco as New GARTAREL.PCFMAP_PRO_Ecovalores()
        PrintEco.ShowDialog()
    End Sub

    Private Sub xiPrintLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiPrintLabel.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        ' Follows the same style and mode pattern as the other grid-mode handlers, only with the
        ' fully qualified Color type; the result is identical.
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "Label"
        mGridActive = True
    End Sub

    Private Sub xiPrintCatalogo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiPrintCatalogo.Click
        Dim Catalogo as new GARTAREL.PCFMAP_PRO_Catalogo()
        Catalogo.ShowDialog()
    End Sub

    Private Sub xiLast_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiLast.Click
        Dim Last as New GARTAREL.PCFPRO_Last()
        Last.ShowDialog()
    End Sub

    Private Sub xiMem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiMem.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Memoriza"
        mGridActive = True
    End Sub

    Private Sub xiRecalc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiRecalc.Click
        Dim Recal As New GARTAREL.PCFPRO_Recalc()
        Recal.ShowDialog()
    End Sub

    Private Sub xiSeqCod_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiSeqCod.Click
        ' mSeqP takes the values 1 to 4 across these four handlers. Each handler also sets
        ' mPointerP1 to 0 before calling Show_Data, so the position value from the previous order
        ' is not carried into the new one.
        mSeqP = 1
        mPointerP1 = 0
        Show_Data()
    End Sub

    Private Sub xiSeqName_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiSeqName.Click
        mSeqP = 2
        mPointerP1 = 0
        Show_Data()
    End Sub

    Private Sub xiSeqRef_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiSeqRef.Click
        mSeqP = 3
        mPointerP1 = 0
        Show_Data()
    End Sub

    Private Sub xiSeqRefGen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiSeqRefGen.Click
        mSeqP = 4
        mPointerP1 = 0
        Show_Data()
    End Sub

    Private Sub xiFindCod_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiFindCod.Click
        ' The search field codes passed through mFindInd are "Cod", "Nom", "Ref" and "Gen".
        ' mFindInd must be set before xPesquisa runs, because that call takes no argument.
        mFindInd = "Cod"
        xPesquisa()
    End Sub

    Private Sub xiFindName_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiFindName.Click
        mFindInd = "Nom"
        xPesquisa()
    End Sub

    Private Sub xiDescobre_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiDescobre.Click
        ' Runs xDescobre directly without setting a mode or a search code; the toolbar key
        ' "Descobre" does the same.
        xDescobre()
    End Sub

    Private Sub xiFindRef_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiFindRef.Click
        mFindInd = "Ref"
        xPesquisa()
    End Sub

    Private Sub xiFindRefGen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiFindRefGen.Click
        mFindInd = "Gen"
        xPesquisa()
    End Sub

    Private Sub xiArquivo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiArquivo.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        ' "Docs" is also the mode stored by the toolbar key "Scanner" and by btnScan_Click.
        mFunction = "Docs"
        mGridActive = True
    End Sub

    Private Sub xiFabrico_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiFabrico.Click
        Dim Fab_Lista as New GARTAREL.PCFPRO_Fabrico_Lista()
        Fab_Lista.ShowDialog()
    End Sub

    Private Sub xiSerials_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiSerials.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Serials"
        mGridActive = True
    End Sub

    Private Sub xiExplode_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiExplode.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        ' Stores "Explode", which the toolbar key "Componentes" also selects; xiimplode_Click
        ' below stores the separate "Implode" mode.
        mFunction = "Explode"
        mGridActive = True
    End Sub
    Private Sub xiimplode_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiimplode.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Implode"
        mGridActive = True
    End Sub
    Private Sub xiUltimos_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiUltimos.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Ultimos"
        mGridActive = True
    End Sub

    Private Sub xiSpeedQuote_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiSpeedQuote.Click
        ' Chooses between two quote forms by comparing mContrib, with surrounding spaces removed,
        ' to one fixed value; any other value opens PCFPRO_SpeedQuote.
        If Trim(mContrib) = "502884347" Then
            Dim Quote As New GARTAREL.PCFPRO_SpeedQuote_Mig()
            ' Show is modeless, unlike the ShowDialog calls elsewhere in this file, so this
            ' handler returns at once and the quote form stays open alongside the list.
            Quote.Show()

        Else
            Dim Quote As New GARTAREL.PCFPRO_SpeedQuote()
            Quote.Show()
        End If

    End Sub
    Private Sub xiCapacidades_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiCapacidades.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Capacidades"
        mGridActive = True
    End Sub
    ''' <summary>
    ''' Dispatches on e.Tool.Key. Several keys store a mode under a different name: for example
    ''' "Ficha" stores "Visualiza" and "Componentes" stores "Explode". Renaming either a tool key or
    ''' a mode string therefore has to be matched on both sides.
    ''' </summary>
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        Select Case e.Tool.Key
            Case "Ficha"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Visualiza"
                mGridActive = True
            Case "Encomendas"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Orders"
                mGridActive = True
            Case "Transacções"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Transacções"
                mGridActive = True
            Case "Orçamentos"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Orc"
                mGridActive = True
            Case "Bobines"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Bobines"
                mGridActive = True
            Case "Serie"
                mMovRec = 0
                Dim Serial As New GARTAREL.PCF123_Serial_Numbers()
                Serial.ShowDialog()
            Case "Ultimos"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Ultimos"
                mGridActive = True
            Case "Armazens"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Warehouse"
                mGridActive = True
            Case "Compostos"
                Dim Fab_Lista as New GARTAREL.PCFPRO_Fabrico_Lista()
                Fab_Lista.ShowDialog()
            Case "Componentes"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Explode"
                mGridActive = True
            Case "Scanner"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Docs"
                mGridActive = True
            Case "Menu"
                ' The point is taken as screen coordinates, so the menu appears at 350, 110 on the
                ' screen wherever the form itself sits.
                ContextMenuStrip1.Show(New System.Drawing.Point(350, 110))
            Case "Teclado"
                ' Starts the external program under mPrgFolder in a normal, focused window. The
                ' returned process ID is discarded, and Shell raises an exception if the file
                ' cannot be found.
                Shell(mPrgFolder & "\Beldavel\Laserwin\FreeVK.exe", AppWinStyle.NormalFocus)
            Case "Pg Up"
                Call Page_Up()
            Case "Pg Dn"
                Call Page_Down()
            Case "Retorna"
                ' Disposing the form closes it, so no member of this form should be used after
                ' this call.
                Call Dispose()
            Case "Nome"
                mFindInd = "Nom"
                xPesquisa()
            Case "Código"
                mFindInd = "Cod"
                xPesquisa()
            Case "Descobre"
                xDescobre()
            Case "Gen"
                mFindInd = "Gen"
                xPesquisa()
            Case "Limpa"
                ' The filter is cleared before Show_Data is called, so the reload is requested
                ' with mFilterPro already reset.
                mFilterPro = ""
                Show_Data()
            Case "Stocks Fábrica"
                Dim Leon As New GARTAREL.PCFPRO_Leon()
                Leon.ShowDialog()
            Case "GenericProd"
                ' ToolClickEventArgs derives from EventArgs, so the toolbar's own sender and
                ' arguments can be passed straight to the menu handler. This gives the toolbar the
                ' same behaviour, including moving focus to the grid.
                xiGeneric_Click(sender, e)
            Case Else
                ' Any key not matched above goes to xToolBar1Click, along with the toolbar, the
                ' key, the context menu and this form.
                xToolBar1Click(Toolbar1, e.Tool.Key, ContextMenuStrip1, Me)
        End Select
    End Sub

    ''' <summary>
    ''' Unlike the xi menu handlers, this one ends by moving input focus to Grid2, so the WithFocus
    ''' highlight shows at once.
    ''' </summary>
    Private Sub xiGeneric_Click(sender As Object, e As EventArgs) Handles xiGeneric.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Generic"
        mGridActive = True
        Grid2.Focus()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only when subscribed with AddHandler; like the "Retorna"
    ''' key, it disposes the form.
    ''' </summary>
    Private Sub btnReturn_Click(sender as Object, e as EventArgs)
        Call Dispose()
    End Sub
    ''' <summary>
    ''' The btn handlers repeat the matching menu modes but end with Grid2.Focus(), so the
    ''' highlighted row is visible and ready for the user straight away.
    ''' </summary>
    Private Sub btnOrc_Click(sender as Object, e as EventArgs)
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Orc"
        mGridActive = True
        Grid2.Focus()
    End Sub

    Private Sub btnScan_Click(sender as Object, e as EventArgs)
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Docs"
        mGridActive = True
        Grid2.Focus()
    End Sub
    Private Sub btnBobines_Click(sender as Object, e as EventArgs)
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Bobines"
        mGridActive = True
        Grid2.Focus()
    End Sub

    Private Sub btnOrders_Click(sender as Object, e as EventArgs)
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Orders"
        mGridActive = True
        Grid2.Focus()
    End Sub

    Private Sub btnTrans_Click(sender as Object, e as EventArgs)
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Transacções"
        mGridActive = True
        Grid2.Focus()
    End Sub
    ''' <summary>
    ''' Opens the same modal form as xiFabrico_Click and the toolbar key "Compostos".
    ''' </summary>
    Private Sub btnFabrico_Click(sender as Object, e as EventArgs)
        Dim Fab_Lista as New GARTAREL.PCFPRO_Fabrico_Lista()
        Fab_Lista.ShowDialog()
    End Sub
End Class
