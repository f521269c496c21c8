' Lists every quotation record from a table opened in shared mode, shows the chosen one's details
' in a locked panel, and lets the user print it or open the create form from it. Load walks the
' table through index tag PCFORC4 into DT1 and binds it to Grid2. Activating a grid row puts its
' quote number in the shared mNumber, and xShowOrcam then seeks that number through tag PCFORC1.
' Each routine opens and closes the table itself. Print and save read the selected row's quote
' number and record number before opening other forms.
Imports Apollo.ApolloAPI

Public Class PCF132_Copia_Orçamento

    ''' <summary>
    ''' Column positions are noted beside each column. Recno keeps the physical record number so
    ''' print can jump straight back to the record.
    ''' </summary>
    Dim DT1 As New DataTable("Orçamentos")

    Private Sub PCF132_Copia_Orçamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim xcolumn As DataColumn

        xcolumn = New DataColumn("Orçamento", GetType(System.String))    '0
        DT1.Columns.Add(xcolumn)

        xcolumn = New DataColumn("Data", GetType(System.String))         '1
        DT1.Columns.Add(xcolumn)

        xcolumn = New DataColumn("Cliente", GetType(System.String))      '2
        DT1.Columns.Add(xcolumn)

        xcolumn = New DataColumn("Nome", GetType(System.String))         '3
        DT1.Columns.Add(xcolumn)

        xcolumn = New DataColumn("Valor", GetType(System.Double))        '4
        DT1.Columns.Add(xcolumn)

        xcolumn = New DataColumn("Sit", GetType(System.String))        '5
        DT1.Columns.Add(xcolumn)

        xcolumn = New DataColumn("Recno", GetType(System.Int32))        '6
        DT1.Columns.Add(xcolumn)


        DT1.Clear()

        ' Rows arrive in the order of tag PCFORC4, starting from its top.
        DranovikX.XUSE(Dranovik1.fPCFORC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFORC4"))
        sx_GoTop()

        While Not sx_Eof()

            Dim NEWROW As DataRow = DT1.NewRow
            NEWROW.Item("Orçamento") = sx_GetString("K_ORCAM")
            NEWROW.Item("Data") = Dranovik4.xx_GetDateString("K_ORC_DT")
            NEWROW.Item("Cliente") = sx_GetString("K_CLIENT")
            NEWROW.Item("Nome") = sx_GetString("K_NAME")
            NEWROW.Item("Valor") = Format(sx_GetDouble("K_TOTLIQ"), "##,###,##0.00")
            NEWROW.Item("Sit") = sx_GetString("K_STATUS")
            ' Recno is kept because print repositions with sx_Go and does not seek by quote
            ' number.
            NEWROW.Item("Recno") = sx_RecNo()

            DT1.Rows.Add(NEWROW)

            sx_Skip(1)

        End While

        ' The table is closed before binding, since the data now lives in DT1.
        sx_Close()

        Grid2.DataSource = DT1

        ' Picks the row 22 from the end so the view opens near the latest entries. For example, 30
        ' rows select index 8, while 10 rows select index 0.
        If Grid2.Rows.Count > 0 Then
            If Grid2.Rows.Count > 22 Then
                Grid2.ActiveRow = Grid2.Rows(Grid2.Rows.Count - 22)
            Else
                Grid2.ActiveRow = Grid2.Rows(0)
            End If
        End If

        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.Blue

        Grid2.DisplayLayout.Bands(0).CardView = False

        btnCardView.Visible = True
        btnListView.Visible = False

        ' When called from "List", the save button is hidden, leaving view and print only.
        If mCallFrom = "List" Then
            btnSave.Visible = False
        End If


    End Sub

    Private Sub Grid2_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.AfterRowActivate

        ' mNumber is shared and is what xShowOrcam seeks.
        mNumber = Grid2.ActiveRow.Cells("Orçamento").Value
        xShowOrcam()

    End Sub

    Function xShowOrcam()

        Dim mValid As Object
        Dim mPede_dt As Object

        DranovikX.XUSE(Dranovik1.fPCFORC, "SHARE")
        ' Tag PCFORC1 orders by K_ORCAM, so the seek matches the quote number taken from the grid.
        sx_SetOrder(sx_TagArea("PCFORC1"))    ' K_ORCAM
        sx_Seek(mNumber)

        mValid = sx_GetDouble("K_VALID")
        mPede_dt = Dranovik4.xx_GetDateString("K_PEDE_DT")

        sStatus.Text = sx_GetString("K_STATUS")

        sOrcam.Text = sx_GetString("K_ORCAM")
        sOrcDt.Text = Dranovik4.xx_GetDateString("K_ORC_DT")
        sClient.Text = sx_GetString("K_CLIENT")
        sName.Text = sx_GetString("K_NAME")
        sContact.Text = sx_GetString("K_CONTACT")
        sPhone.Text = sx_GetString("K_PHONE")
        sFax.Text = sx_GetString("K_FAX")
        sEmail.Text = sx_GetString("K_EMAIL")
        sVend.Text = sx_GetString("K_VEND")
        sRef.Text = sx_GetString("K_REF")
        sDept.Text = sx_GetString("K_DEPT")
        sPedeDt.Text = mPede_dt
        sValidade.Text = mValid
        ' The expiry date is the request date plus K_VALID days, so a validity of 30 gives a date
        ' 30 days after the request.
        sExpDt.Text = DateAdd(DateInterval.Day, mValid, mPede_dt)

        sTot.Text = Format(sx_GetDouble("K_TOTLIQ"), "##,###,##0.00 € ")
        ' The three comment fields are trimmed and joined with no separator between them.
        sObs.Text = Trim(sx_GetString("K_COMM_1")) & Trim(sx_GetString("K_COMM_2")) & Trim(sx_GetString("K_COMM_3"))

        sx_Close()

        ' Every detail field is locked, so the panel only displays values.
        sStatus.Locked = True
        sOrcDt.Locked = True
        sClient.Locked = True
        sName.Locked = True
        sContact.Locked = True
        sPhone.Locked = True
        sFax.Locked = True
        sEmail.Locked = True
        sVend.Locked = True
        sRef.Locked = True
        sDept.Locked = True
        sPedeDt.Locked = True
        sExpDt.Locked = True
        sValidade.Locked = True
        sTot.Locked = True
        sObs.Locked = True

    End Function

    Private Sub Grid2_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)

        ' Forces list layout rather than card layout.
        e.Layout.Bands(0).CardView = False

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim mRow As Object
        Dim mRecno As Object

        If Grid2.ActiveRow Is Nothing Then
            Exit Sub
        End If

        ' The quote number and record number are read as cell text from the active row.
        mRow = Grid2.ActiveRow.Index
        mOrcam = Grid2.Rows(mRow).Cells("Orçamento").Text
        mRecno = Grid2.Rows(mRow).Cells("Recno").Text

        DranovikX.XUSE(Dranovik1.fPCFORC, "SHARE")
        ' The table counts as empty when Bof and Eof are both true. It is closed before the
        ' message is shown.
        If sx_Bof() And sx_Eof() Then             ' Verifica fim do Ficheiro
            sx_Close()
            MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Goes to the record by the number saved at load, then stores its client and trimmed quote
        ' number in shared variables.
        sx_Go(mRecno)
        mCliCode = sx_GetString("K_CLIENT")
        mNumber = Trim(sx_GetString("K_ORCAM"))
        sx_Close()

        xCalcEncCli(mNumber)

        ' mFunction is set to "ORC" before the print form opens modally.
        mFunction = "ORC"
        Dim frm As New GARTAREL.PCFPRT_Print_Word
        frm.ShowDialog()

    End Sub

    Private Sub btnListView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListView.Click

        ' List and card toggles keep exactly one of the two buttons visible.
        Grid2.DisplayLayout.Bands(0).CardView = False
        btnCardView.Visible = True
        btnListView.Visible = False

    End Sub

    Private Sub btnCardView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCardView.Click

        Grid2.DisplayLayout.Bands(0).CardView = True
        btnCardView.Visible = False
        btnListView.Visible = True

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        ' Disposing closes the form.
        Me.Dispose()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim mRow As Object
        Dim mRecno As Object

        If Grid2.ActiveRow Is Nothing Then
            Exit Sub
        End If

        mRow = Grid2.ActiveRow.Index
        ' Leaves the selected quote number in shared mOrcam, then opens the create form modally.
        mOrcam = Grid2.Rows(mRow).Cells("Orçamento").Text
        mRecno = Grid2.Rows(mRow).Cells("Recno").Text

        Dim frm1 As New PCFORC_Create
        frm1.ShowDialog()

    End Sub

End Class
