' Maintains one customer's location records in the table opened as fPCFALT. On load, it reads the
' customer at mPointerP2 from fNORVALIA, packs and reindexes the location table, and lists that
' customer's locations in UltraGrid1. Activating a grid row copies its record into the edit fields
' and stores its record number in mAltRec. A value of 0 marks a new entry, so Save appends a
' record and Delete does nothing. Prev and Next move mPointerP2 through the customers and rebuild
' the list. Each table access opens its table and closes it before the handler ends, so no table
' stays open between events.
Imports Apollo.ApolloAPI
Imports System.Windows.Forms
Imports Dranovik1
Imports QRCoder
Imports System.Drawing.Drawing2D


Public Class NORVALIA_Locais
    ''' <summary>
    ''' Record number of the location being edited, taken from the grid's Recno column. A value of 0
    ''' means no record is selected, or a new one is being entered.
    ''' </summary>
    Dim mAltRec As Double
    ''' <summary>
    ''' Backing rows for UltraGrid1; its columns are added on load, before the first xShowLocais
    ''' call binds it.
    ''' </summary>
    Private dataTable1 As New DataTable("Locais")
    Dim mLocal As Integer
    ''' <summary>
    ''' Location code as last loaded. Save compares the field against it to decide whether an edit
    ''' changed the code and needs a new duplicate check.
    ''' </summary>
    Dim xLocal As String
    Private Sub NORVALIA_Locais_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        dataTable1.Columns.Add("Id")
        dataTable1.Columns.Add("Local")
        dataTable1.Columns.Add("Recno")
        ' Fills zCliCode and zCliName, which xShowLocais uses both as the seek key and as the
        ' panel header.
        XUSE(fNORVALIA, "SHARE")
        sx_Go(mPointerP2)
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        sx_Close()
        ' Pack needs the table opened exclusively. It physically removes the records that
        ' btnDelete only marked as deleted.
        XUSE(fPCFALT, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFALT1"))
        sx_Pack()
        sx_Reindex()
        sx_Close()
        xShowLocais()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Me.Dispose()

    End Sub

    Private Sub UltraGrid1_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterRowActivate
        If UltraGrid1.Rows.Count > 0 Then
            ' Recno holds the physical record number saved by xShowLocais, so sx_Go can reach the
            ' record directly whatever the index order.
            mAltRec = UltraGrid1.ActiveRow.Cells("Recno").Value
            XUSE(fPCFALT, "SHARE")
            sx_Go(mAltRec)
            sLocCode.Text = sx_getString("A_LOCAL")
            xLocal = sx_GetString("A_LOCAL")
            sLocNm.Text = sx_getString("A_LOC_NM")
            sContact.Text = sx_getString("A_CONTACT")
            sAddr1.Text = sx_getString("A_ADDR_1")
            sAddr2.Text = sx_getString("A_ADDR_2")
            sCity.Text = sx_getString("A_CITY")
            sPostal.Text = sx_getString("A_POSTAL")
            sPtlNm.Text = sx_getString("A_PTL_NM")
            sCountry.Text = sx_getString("A_COUNTRY")
            sPhone.Text = sx_getString("A_PHONE")
            sFax.text = sx_getString("A_FAX")
            sEmail.Text = sx_getString("A_EMAIL")
            mAltRec = sx_RecNo()
            sx_Close()
        End If

    End Sub

    ''' <summary>
    ''' Seeks the first key in PCFALT1 order that starts with zCliCode and copies consecutive
    ''' records until A_CLIENT no longer matches. With 12 rows, row 3 (12 - 9) is activated; with 10
    ''' or fewer, row 0 is. Activating a row fires AfterRowActivate, which loads that row into the
    ''' fields. An empty list clears them instead.
    ''' </summary>
    Function xShowLocais() As Boolean
        NicePanel4.HeaderText = Trim(zCliCode) & " " & Trim(zCliName)

        dataTable1.Clear()
        mAltRec = 0
        XUSE(fPCFALT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFALT1"))

        sx_Seek(zCliCode)
        Dim wCount = 0
        ' A_CLIENT is read before Eof is tested, so the loop also stops at the first record of
        ' another customer.
        While sx_getString("A_CLIENT") = zCliCode And Not sx_Eof()
            Dim row As DataRow = dataTable1.NewRow()
            row("Id") = sx_GetString("A_LOCAL")
            row("Local") = sx_GetString("A_LOC_NM")
            row("Recno") = sx_RecNo()
            dataTable1.Rows.Add(row)
            wCount = wCount + 1
            sx_Skip(1)
        End While
        sx_CloseAll()
        UltraGrid1.DataSource = dataTable1
        If wCount = 0 Then
            xClearData()
        Else
            If UltraGrid1.Rows.Count > 10 Then
                UltraGrid1.ActiveRow = UltraGrid1.Rows(UltraGrid1.Rows.Count - 9)
            Else
                UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
            End If
            UltraGrid1.ActiveRow.Activate()
        End If
        Return True
    End Function

    ''' <summary>
    ''' Resets the form for a new entry. Country defaults to PORTUGAL, and mAltRec becomes 0 so the
    ''' next Save appends.
    ''' </summary>
    Function xClearData()

        sLocCode.Text = ""
        xLocal = ""
        sLocNm.Text = ""
        sContact.Text = ""
        sAddr1.Text = ""
        sAddr2.Text = ""
        sCity.Text = ""
        sPostal.Text = ""
        sPtlNm.Text = ""
        sCountry.Text = "PORTUGAL"
        sPhone.Text = ""
        sFax.Text = ""
        sEmail.Text = ""
        mAltRec = 0
        Return True

    End Function


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        xClearData()
        sLocCode.Enabled = True
        sLocCode.Focus()
        mAltRec = 0

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The seek key is client code plus location code. The trimmed A_LOCAL comparison confirms
        ' an exact match before the code is rejected as a duplicate. For an existing record, this
        ' check only runs when the code differs from xLocal.
        If mAltRec = 0 Then

            XUSE(fPCFALT, "SHARE")
            sx_SetOrder(sx_TagArea("PCFALT1"))
            sx_Seek(zCliCode & sLocCode.Text)
            If sx_Eof() = False AndAlso Trim(sx_GetString("A_LOCAL")) = Trim(sLocCode.Text) Then
                sx_Close()
                MsgBox("Esse código de local já existe", MsgBoxStyle.Exclamation, mSystemName)
                Exit Sub
            End If
            sx_Close()
        Else
            If sLocCode.Text <> xLocal Then
                XUSE(fPCFALT, "SHARE")
                sx_SetOrder(sx_TagArea("PCFALT1"))
                sx_Seek(zCliCode & sLocCode.Text)
                If sx_Eof() = False AndAlso Trim(sx_GetString("A_LOCAL")) = Trim(sLocCode.Text) Then
                    sx_Close()
                    MsgBox("O código de local já existe", MsgBoxStyle.Exclamation, mSystemName)
                    Exit Sub
                End If
                sx_Close()
            End If

        End If
        ' These checks run after the duplicate search, so an empty code is still looked up first.
        ' The value 00 is refused for every customer.
        If Trim(sLocCode.Text) = "" Then
            MsgBox("Código do Local é obrigatório", MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        If Trim(sLocCode.Text) = "00" Then
            MsgBox("Código 00 é reservado pelo sistema", MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        If Trim(sLocNm.Text) = "" Then
            MsgBox("Nome do Local é obrigatório", MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        If Trim(sAddr1.Text) = "" Then
            MsgBox("Pelo menos a primeira linha do endereço é obrigatório", MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        ' Reopened exclusively for writing. A new entry appends a blank record; an edit goes back
        ' to mAltRec.
        XUSE(fPCFALT, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFALT1"))
        If mAltRec = 0 Then
            sx_AppendBlank()
        Else
            sx_Go(mAltRec)
        End If
        sx_Rlock(sx_RecNo)
        sx_PutString("A_LOCAL", sLocCode.Text)
        sx_PutString("A_CLIENT", zCliCode)
        sx_PutString("A_LOC_NM", sLocNm.Text)
        sx_PutString("A_CONTACT", sContact.Text)
        sx_PutString("A_ADDR_1", sAddr1.Text)
        sx_PutString("A_ADDR_2", sAddr2.Text)
        sx_PutString("A_CITY", sCity.Text)
        sx_PutString("A_POSTAL", sPostal.Text)
        sx_PutString("A_PTL_NM", sPtlNm.Text)
        sx_PutString("A_COUNTRY", sCountry.Text)
        sx_PutString("A_PHONE", sPhone.Text)
        sx_PutString("A_FAX", sFax.Text)
        sx_PutString("A_EMAIL", sEmail.Text)
        sx_Commit()
        ' Reindexing keeps PCFALT1 in line with a new or changed key before xShowLocais seeks on
        ' it.
        sx_Reindex()
        sx_Close()
        xShowLocais()

    End Sub

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click

        ' Disabling the code field keeps it equal to xLocal, so Save skips the duplicate search
        ' when only other fields are edited.
        sLocCode.Enabled = False
        sLocNm.Focus()

    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' Only acts when a record is loaded; after Add or an empty list, mAltRec is 0. The list is
        ' rebuilt at once, and the marked record stays in the file until the next load packs it.
        If mAltRec > 0 Then
            If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                XUSE(fPCFALT, "EXCLUSIVE")
                sx_SetOrder(sx_TagArea("PCFALT1"))
                sx_Go(mAltRec)
                sx_Delete()
                sx_Reindex()
                sx_Close()
                xShowLocais()

            End If
        End If

    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Go(mPointerP2)
        ' Steps through customers in NORVALIA1 order from mPointerP2. At the start of the file the
        ' current customer stays shown.
        sx_Skip(-1)
        If sx_Bof() = True Then
            sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Exclamation)
            Exit Sub
        Else
            zCliCode = sx_GetString("C_CLIENT")
            zCliName = sx_GetString("C_NAME")
            mPointerP2 = sx_RecNo()

            sx_Close()
        End If
        xShowLocais()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Mirrors btnPrev. At the end of the file, mPointerP2 and the current customer stay
        ' unchanged, and the list is not rebuilt.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Go(mPointerP2)
        sx_Skip(1)
        If sx_Eof() = True Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Exclamation)
            Exit Sub
        Else
            zCliCode = sx_GetString("C_CLIENT")
            zCliName = sx_GetString("C_NAME")
            mPointerP2 = sx_RecNo()
            sx_Close()
        End If
        xShowLocais()

    End Sub

    Private Sub NicePanel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NicePanel4.Click

    End Sub

    Private Sub NicePanel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NicePanel5.Click

    End Sub
End Class
