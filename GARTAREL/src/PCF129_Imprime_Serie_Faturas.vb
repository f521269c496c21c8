' Lists documents from the PCFFCT table from a chosen start date in a grid, then prints a
' contiguous range of one series as receipts or invoices. Load builds the grid columns and the
' salesperson list, picks a default format, then calls xLoadGrid; the two filter radio buttons and
' the start date call it again, with the filter key kept in mInvFiltroH. The first and last
' numbers reach sFrom and sTo by typing, by picking an issue date, or by dragging a grid row onto
' NicePanel1. btnPrint_Click checks the range, writes temporary files, picks a .rpt file, shows
' CRPrint, and then raises the print count of each record in the range. mLoading keeps the change
' handlers idle until Load has finished.
Imports Infragistics.Win.UltraWinEditors
Imports System.IO
Imports Apollo.ApolloAPI


Public Class PCF129_Imprime_Serie_Faturas
    Dim w_file1 As String
    Dim w_file2 As String
    ''' <summary>
    ''' Filter key read by xLoadGrid; this form only assigns "Inv" and "All", although xLoadGrid
    ''' also handles other document types.
    ''' </summary>
    Dim mInvFiltroH As String

    ''' <summary>
    ''' Backing table for Grid1, cleared and refilled by each xLoadGrid; columns are added once in
    ''' Load, and Recno keeps the record number but stays hidden.
    ''' </summary>
    Dim DT3 As New DataTable("Docs")
    ''' <summary>
    ''' Stays True while Load sets up the controls, so their change events do not reload the grid or
    ''' search by date halfway through setup.
    ''' </summary>
    Dim mLoading As Boolean = True

    Private Sub PCF129_Imprime_Serie_Faturas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DT3.Columns.Add("Numero")
        DT3.Columns.Add("Data")
        DT3.Columns.Add("Cliente")
        DT3.Columns.Add("Nome")
        DT3.Columns.Add("Vend")
        DT3.Columns.Add("Valor")
        DT3.Columns.Add("Prints")
        DT3.Columns.Add("Recno")

        Grid1.DisplayLayout.Bands(0).Columns("Numero").Width = 75
        Grid1.DisplayLayout.Bands(0).Columns("Data").Width = 75
        Grid1.DisplayLayout.Bands(0).Columns("Cliente").Width = 60
        Grid1.DisplayLayout.Bands(0).Columns("Nome").Width = 230
        Grid1.DisplayLayout.Bands(0).Columns("Vend").Width = 50
        Grid1.DisplayLayout.Bands(0).Columns("Valor").Width = 90
        Grid1.DisplayLayout.Bands(0).Columns("Prints").Width = 50
        Grid1.DisplayLayout.Bands(0).Columns("Recno").Width = 60
        Grid1.DisplayLayout.Bands(0).Columns("Recno").Hidden = True

        ' The default start date is the first day of the previous month; January wraps to December
        ' of the previous year. The string is built day first and CDate reads it by the current
        ' culture.
        sDtDoc.Text = CStr(Today)
        If Today.Month = 1 Then
            sInicio.Text = "1/12/" & (Today.Year - 1).ToString
        Else
            Dim xx = CDate("1/" & (Today.Month - 1).ToString & "/" & Today.Year.ToString)
            sInicio.Text = xx
        End If

        ' Each entry is code, a space, then name; btnPrint_Click uses the first 4 characters of
        ' the chosen text as the salesperson key.
        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE") & " " & sx_GetString("A_NAME"))
            sx_Skip(1)
        Loop
        sx_Close()

        rbFaturas.Checked = True
        sFrom.AllowDrop = True
        sTo.AllowDrop = True
        NicePanel1.AllowDrop = True

        Label4.Visible = False
        Label3.Visible = False

        lVend.Visible = False
        sVendCode.Visible = False

        ' Specific mContrib values choose the starting format; one of them also selects receipt
        ' format 1 and shows the salesperson selector.
        If Trim(mContrib) = "502884347" Then
            rbFormat2.Checked = True
        ElseIf Trim(mContrib) = "501402926" Then
            rbFormat3.Checked = True
        ElseIf Trim(mContrib) = "500782482" Then
            rbRecibos1.Checked = True
            lVend.Visible = True
            sVendCode.Visible = True
        Else
            rbFormat1.Checked = True
        End If

        ' btnPrint_Click rejects a copy count outside 1 to 4.
        sCopias.Text = 3

        ' Cleared before the first xLoadGrid, so later edits to the filter or date reload the
        ' grid.
        mLoading = False
        mInvFiltroH = "Inv"

        xLoadGrid()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Reads PCFFCT in PCFFCT3 order, filtered by F_TYPE for the current mInvFiltroH, starting at
    ''' the sInicio date and running to end of file. Records with F_STATUS "A" are left out but set
    ''' aaa, which produces a single warning after the load.
    ''' </summary>
    Function xLoadGrid()

        DT3.Clear()

        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))

        If mInvFiltroH = "All" Then
            ' "All" passes an empty query string, while each other key narrows the query to one
            ' F_TYPE letter.
            sx_Query("")
        ElseIf mInvFiltroH = "Inv" Then
            sx_Query("F_TYPE = 'F'")
        ElseIf mInvFiltroH = "VD" Then
            sx_Query("F_TYPE = '$'")
        ElseIf mInvFiltroH = "GR" Then
            sx_Query("F_TYPE = 'G'")
        ElseIf mInvFiltroH = "NC" Then
            sx_Query("F_TYPE = 'C'")
        ElseIf mInvFiltroH = "ND" Then
            sx_Query("F_TYPE = 'D'")
        ElseIf mInvFiltroH = "FP" Then
            sx_Query("F_TYPE = 'P'")
        ElseIf mInvFiltroH = "GT" Then
            sx_Query("F_TYPE = 'T'")
        End If


        TotRec = sx_RecCount()

        Dim aaa As Object

        ' With no matching records, DT3 stays empty and the grid is still rebound below.
        If TotRec > 0 Then
            Grid1.Enabled = False
            Cursor = Cursors.WaitCursor

            Dim InvFrom As Object = DTOS(CDate(sInicio.Text))

            ' Soft seek puts the cursor on the next key when no record matches the exact date, so
            ' the loop starts at the first later document.
            sx_SetSoftSeek(True)
            sx_Seek(InvFrom)
            sx_SetSoftSeek(False)
            aaa = False
            Dim xxx = 0
            Do While Not sx_Eof()
                If sx_GetString("F_STATUS") <> "A" Then
                    If sx_GetString("F_TYPE") = "P" Then
                        ' Type P shows only its down-payment share, for example F_TOTLIQ 1000 with
                        ' F_DOWN 30 gives 300.
                        mTotLiq = sx_GetDouble("F_TOTLIQ") * sx_GetDouble("F_DOWN") / 100
                    Else
                        mTotLiq = sx_GetDouble("F_TOTLIQ")
                    End If

                    Dim aa1 = sx_GetString("F_NUMBER")
                    Dim aa2 = xx_GetDateString("F_INV_DT")
                    Dim aa3 = sx_GetString("F_CLIENT")
                    Dim aa4 = sx_GetString("F_NAME")
                    Dim aa5 = sx_GetString("F_VEND")

                    Dim aa6 = sx_GetDouble("F_PRINT")

                    Dim dr As DataRow
                    dr = DT3.NewRow
                    dr("Numero") = aa1
                    dr("Data") = aa2
                    dr("Cliente") = aa3
                    dr("Nome") = aa4
                    dr("Vend") = aa5
                    dr("Valor") = mTotLiq
                    dr("Prints") = aa6
                    dr("Recno") = sx_RecNo()

                    DT3.Rows.Add(dr)
                    xxx = xxx + 1
                Else
                    aaa = True
                End If
                sx_Skip(1)
            Loop

            Grid1.Enabled = True
            Cursor = Cursors.Default

        End If

        ' All work areas close before binding, so the grid shows only DT3 and holds no open table.
        sx_CloseAll()

        Grid1.DataSource = DT3

        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue

        Grid1.Focus()

        ' The first row becomes active because the drag and drop handlers read Grid1.ActiveRow.
        If Grid1.Rows.Count > 0 Then
            Grid1.ActiveRow = Grid1.Rows(0)
            Grid1.Rows(0).Selected = True
        End If

        If aaa = True Then
            MsgBox("Atenção: Documentos Abertos não são impressos!", MsgBoxStyle.Exclamation, mSystemName)
        End If

        sFrom.Focus()
    End Function


    ''' <summary>
    ''' Checks run in order: both numbers present, both 8 characters, end not below start, same
    ''' 3-character series, copies 1 to 4, and finally both numbers present in PCFFCT. Strings of
    ''' equal length compare character by character, so "FAC00012" is below "FAC00100".
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        If Trim(sFrom.Text) = "" Or Trim(sTo.Text) = "" Then
            MsgBox("Números de Inicio e Fim têm de ser entrados", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If (Len(Trim(sFrom.Text)) <> 8) Or (Len(Trim(sTo.Text)) <> 8) Then
            MsgBox("Número dos documentos a imprimir têm de ter 8 caracteres", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If Trim(sTo.Text) < Trim(sFrom.Text) Then
            MsgBox("Número de Fim tem de ser maior ou igual ao número de Início", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If Mid(sTo.Text, 1, 3) <> Mid(sFrom.Text, 1, 3) Then
            MsgBox("Documentos têm de ser da mesma série (3 primeiros caracteres)", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If sCopias.Text < 1 Or sCopias.Text > 4 Then
            MsgBox("Cópias tem de ser entre 1 e 4", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        sx_Seek(sFrom.Text)

        ' A seek that finds no matching key leaves the area at end of file, which is treated here
        ' as a missing document.
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fatura de Início não existe", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        sx_Seek(sTo.Text)
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fatura de Fim não existe", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        sx_Close()

        Dim w_serno As Object

        ' Receipts are extracted once for each number and copy; invoices get one header extraction
        ' per copy and one item extraction for the whole range.
        If rbRecibos1.Checked = True Or rbRecibos2.Checked = True Then

            Dim w_file As Object = mTempFolder & "F0000REC"
            xCriaRecibo(w_file)

            mNumber = sFrom.Text
            mLast = sTo.Text

            Dim w_sigla As Object
            w_sigla = Mid(sVendCode.Text, 1, 4)

            Do While mNumber <= mLast
                For p As Object = 1 To CInt(sCopias.Text)
                    xExtraiRecibo2(w_file, mNumber, p, w_sigla)
                Next

                ' Takes characters 4 to 8 as a number and adds 100001, then keeps the 5 digits
                ' after the leading 1, so "FAC00041" becomes "FAC00042". Numbers that are not in
                ' the table are still passed to xExtraiRecibo2.
                w_serno = CInt(Mid(mNumber, 4, 5))
                mNumber = Mid(mNumber, 1, 3) & Mid(CStr(100001 + w_serno), 2, 5)

            Loop
            sx_CloseAll()

        Else
            w_file1 = mTempFolder & "F0000FCT"
            xCriaInvHeader(w_file1)

            For k As Object = 1 To CInt(sCopias.Text)
                xExtraiInvHeader(w_file1, sFrom.Text, sTo.Text, "Serie", k, False, cbSemValores.Checked)
            Next
            sx_CloseAll()

            w_file2 = mTempFolder & "F0000MOV"
            xCriaInvItems(w_file2)

            xExtraiInvItems(w_file2, sFrom.Text, sTo.Text, cbSemValores.Checked, "2")

        End If


        ' Format 2 chooses between two reports by testing whether mDocTp appears in "FCDP$"; this
        ' form does not set mDocTp.
        If rbFormat1.Checked Then
            If mUserCountry = "ANG" Then
                mReport = mPath8 & "CR_PCF170X.rpt"
            Else
                mReport = mPath8 & "CR_PCF170.rpt"
            End If
        ElseIf rbFormat2.Checked Then
            If InStr("FCDP$", mDocTp) > 0 Then
                mReport = mPath8 & "CR_PCF177.rpt"
            Else
                mReport = mPath8 & "CR_PCF178.rpt"
            End If
        ElseIf rbFormat3.Checked Then
            mReport = mPath8 & "CR_PCF172.rpt"
        ElseIf rbFormat4.Checked Then
            mReport = mPath8 & "CR_PCF173.rpt"
        ElseIf rbRecibos1.Checked Then
            mReport = mPath8 & "CR_PCFRC1.rpt"
        ElseIf rbRecibos2.Checked Then
            mReport = mPath8 & "CR_PCFRC2.rpt"
        End If

        '==================================
        ' PRINT
        '==================================

        If rbRecibos1.Checked Or rbRecibos2.Checked Then
            ' These globals are set before CRPrint opens: receipts use the "Recibo" name with no
            ' subreport, invoices use "SubReport1".
            mRepName = "Recibo"
            mSubRep = ""
        Else
            mRepName = ""
            mSubRep = "SubReport1"
        End If
        mPrtFilter = ""
        mChangeSeq = False
        mSelectedSort = ""

        ' When the report file is missing, the method returns after the temporary files were
        ' written, and the print counts stay unchanged.
        If Not File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The counts below are raised after the dialog closes, whatever it returned, since its
        ' result is never read.
        Dim RptPrint As New CRPrint
        RptPrint = New CRPrint
        RptPrint.ShowDialog()
        RptPrint.Dispose()

        Dim w_pages As Object

        mNumber = sFrom.Text
        mLast = sTo.Text

        ' ***** Update printing stats
        XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        sx_Seek(mNumber)

        ' Each record is locked, its F_PRINT raised by one and F_LAST_PRT set to today, then
        ' committed. The loop stops at the first number in the range that has no record.
        Do While mNumber <= mLast And sx_Eof() = False
            sx_Rlock(sx_RecNo())
            w_pages = sx_GetDouble("F_PRINT")
            sx_PutDouble("F_PRINT", w_pages + 1)
            sx_PutDateString("F_LAST_PRT", Today.ToShortDateString)
            sx_Commit()

            w_serno = CInt(Mid(mNumber, 4, 5))
            mNumber = Mid(mNumber, 1, 3) & Mid(CStr(100001 + w_serno), 2, 5)
            sx_Seek(mNumber)
        Loop


        sx_Close()
    End Sub

    ''' <summary>
    ''' Fills the range from one issue date: the PCFFCT6 seek key is "F" plus the date in DTOS form.
    ''' sFrom takes the first record found whatever its status, and sTo takes the last record of
    ''' that date and type whose status is neither A nor D.
    ''' </summary>
    Private Sub sDtFrom_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sDtDoc.ValueChanged
        If mLoading = True Then Exit Sub
        Dim w_number As Object

        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT6"))
        sx_Seek("F" & DTOS(sDtDoc.Text))
        If sx_Eof() Then
            MsgBox("Não existem Faturas emitidas na data indicada", MsgBoxStyle.Exclamation)
            sx_Close()
            Exit Sub
        End If
        w_number = ""
        sFrom.Text = sx_GetString("F_NUMBER")
        Do While sx_GetString("F_TYPE") = "F" And DTOS(xx_GetDateString("F_INV_DT")) = DTOS(sDtDoc.Text) And sx_Eof() = 0
            If (sx_GetString("F_STATUS") <> "A") And (sx_GetString("F_STATUS") <> "D") Then
                w_number = sx_GetString("F_NUMBER")
            End If
            sx_Skip(1)
        Loop

        sx_Close()

        ' When every invoice of that date has status A or D, sFrom is already filled but sTo is
        ' left as it was.
        If w_number = "" Then
            MsgBox("Não existem Faturas emitidas na data indicada", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        sTo.Text = w_number

        sFrom.Refresh()
        sTo.Refresh()

    End Sub

    Private Sub rbFaturas_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbFaturas.CheckedChanged
        If mLoading = True Then Exit Sub

        mInvFiltroH = "Inv"

        xLoadGrid()

    End Sub

    Private Sub rbTodos_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTodos.CheckedChanged
        If mLoading = True Then Exit Sub

        mInvFiltroH = "All"

        xLoadGrid()

    End Sub

    ''' <summary>
    ''' Runs on every text change, so each edit of the start date reloads the grid through
    ''' xLoadGrid.
    ''' </summary>
    Private Sub sInicio_TextChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles sInicio.TextChanged
        If mLoading = True Then Exit Sub

        xLoadGrid()

    End Sub

    Private Sub Grid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid1.InitializeLayout
        ' SingleAutoDrag lets a selected row start the drag that SelectionDrag handles.
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag
        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
    End Sub

    Private Sub Grid1_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid1.SelectionDrag
        ' Selected cells are passed as drag data, but the drop handler reads Grid1.ActiveRow
        ' instead.
        Grid1.DoDragDrop(Grid1.Selected.Cells, DragDropEffects.Copy)
        Dim aaa As Object
        aaa = Grid1.ActiveRow.Index
        Dim aa10 = Grid1.Rows(aaa).Cells("Recno").Text
    End Sub

    Private Sub NicePanel1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel1.DragOver
        e.Effect = DragDropEffects.Copy

        Dim aaa As Object
        aaa = Grid1.ActiveRow.Index
        Dim aa10 = Grid1.Rows(aaa).Cells("Recno").Text

    End Sub

    ''' <summary>
    ''' The first drop fills sFrom and every later drop replaces sTo; sFrom must be cleared to start
    ''' a new range by dragging.
    ''' </summary>
    Private Sub NicePanel1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel1.DragDrop
        Dim aaa As Object
        aaa = Grid1.ActiveRow.Index
        Dim aa10 = Grid1.Rows(aaa).Cells("Numero").Text


        If Trim(sFrom.Text) = "" Then
            sFrom.Text = aa10
        Else
            sTo.Text = aa10
        End If

    End Sub

    ''' <summary>
    ''' Receipt format 1 hides cbSemValores and shows the salesperson selector; leaving it restores
    ''' both, but Label7 keeps its text.
    ''' </summary>
    Private Sub rbRecibos1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRecibos1.CheckedChanged
        If rbRecibos1.Checked = True Then
            cbSemValores.Visible = False
            lVend.Visible = True
            sVendCode.Visible = True
            Label7.Text = "Nº de páginas"
        Else
            cbSemValores.Visible = True
            lVend.Visible = False
            sVendCode.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Same as receipt format 1, except Label7 reads "Nº de vias".
    ''' </summary>
    Private Sub rbRecibos2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRecibos2.CheckedChanged
        If rbRecibos2.Checked = True Then
            cbSemValores.Visible = False
            Label7.Text = "Nº de vias"
            lVend.Visible = True
            sVendCode.Visible = True
        Else
            cbSemValores.Visible = True
            lVend.Visible = False
            sVendCode.Visible = False
        End If
    End Sub

End Class
