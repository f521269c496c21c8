' Builds a temporary FoxPro table of products with their eco-value and six sale prices, filtered
' by product family, and then opens the Crystal Reports print form on it. On load, two family
' grids are filled from the family table. On print, xCriaTempFile deletes and recreates the
' temporary DBF with a CDX index on FAM+PRODUTO. xExtraiDados then validates the selected filter
' and copies the matching products from the product table into it. The report only runs when
' Dranovik1.mResult is "1" after extraction.
Imports Apollo

Public Class PCFMAP_PRO_Ecovalores
    ''' <summary>
    ''' Base path of the temporary table, without extension; btnPrint sets it and xExtraiDados
    ''' reopens the table through it.
    ''' </summary>
    Dim w_file As String

    Private Sub PCFMAP_PRO_Ecovalores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '
        DranovikX.XUSE(Dranovik1.fPCFFAM, "SHARE")
        ' Reads families in PCFFAM1 index order, so both grids list them in that sequence.
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFAM1"))
        '
        sFamFrom.MaxVisible = 8
        sFamTo.MaxVisible = 8
        ApolloAPI.sx_GoTop()
        ' One row counter serves both grids, so each family gets the same row number in the "from"
        ' and "to" lists.
        Dim w_item = 0

        ' sx_Eof returns 0 while the current record is not past the end.
        While ApolloAPI.sx_Eof() = 0
            sFamFrom.AddRow()
            sFamFrom.ItemText(w_item, 0) = ApolloAPI.sx_GetString("F_CODE")
            sFamFrom.ItemText(w_item, 1) = ApolloAPI.sx_GetString("F_NAME")
            sFamTo.AddRow()
            sFamTo.ItemText(w_item, 0) = ApolloAPI.sx_GetString("F_CODE")
            sFamTo.ItemText(w_item, 1) = ApolloAPI.sx_GetString("F_NAME")
            w_item = w_item + 1
            ApolloAPI.sx_Skip(1)
        End While

        '
        ApolloAPI.sx_Close()
        ' The family table is closed here; xExtraiDados opens its own tables later.
        sMapName.Text = "Lista de Produtos com Ecovalor"
        '
        'By default with All
        sSelType.CheckedIndex = 0
    End Sub


    ''' <summary>
    ''' Dispose releases the form, which also closes it.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        MyBase.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Me.Cursor = Cursors.WaitCursor

        ' ".DBF" and ".CDX" are appended later, so the same base name is used for the table and
        ' its index.
        w_file = Dranovik1.mTempFolder & "T0000PR5"

        '--------------------------
        ' Cria ficheiro temporário
        '------------------------
        xCriaTempFile(w_file)

        '-----------------------------
        'Extrai dados da base de dados
        '------------------------------
        xExtraiDados()
        '
        If Dranovik1.mResult = "1" Then
            '------------------
            ' Cristal Reports
            '------------------
            Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFPRO5.rpt"
            '
            'Sub-Report File To RUN
            Dranovik1.mSubRep = ""
            '
            'Selection Formula
            Dranovik1.mPrtFilter = ""
            '
            'Print Option - Change Sequence
            Dranovik1.mChangeSeq = True
            '
            'Set Report Name for Menu
            Dranovik1.mSelectedSort = "FAM"
            ' The trimmed map title is passed on as the report name shown in the menu.
            Dranovik1.mRepName = Trim(sMapName.Text)
            '
            '
            Me.Cursor = Cursors.Default
            '
            If Not System.IO.File.Exists(Dranovik1.mReport) Then
                ' The cursor has already been reset and the form is still visible, so the user can
                ' correct the report path and try again.
                MsgBox("O mapa " + Dranovik1.mReport + " não existe", MsgBoxStyle.Critical)
                Exit Sub
            End If
            '
            Me.Hide()
            '
            Dim Form As New CRPrint
            ' Opened modally, so the code continues only after the report form is closed.
            Form.ShowDialog()
            Form.Dispose()

        Else
            ' Extraction was rejected or failed validation, so only the wait cursor needs undoing.
            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Deletes any previous DBF and CDX first, so sx_CreateNew starts from an empty table.
    ''' File.Delete does not raise an error when a file is absent.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        Dim i As Integer, w_dbc As Object, w_area As Object
        '
        '----------------
        'APAGA FICHEIROS
        '----------------
        System.IO.File.Delete(w_file & ".DBF")                          'delete DBF
        ' Kept in a variable because the index tag created below must be written to this same CDX
        ' name.
        w_dbc = w_file & ".CDX"
        System.IO.File.Delete(w_dbc)                                    'delete CDX
        '
        'Cria Ficheiro de Trabalho
        i = 10
        '
        w_area = ApolloAPI.sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, i)
        '
        'Cria os campos na tabela
        ApolloAPI.sx_CreateField("PRODUTO", "C", 12, 0)
        ' NOME and FAM are 40 and 5 characters wide; longer values are truncated on write. FAM's
        ' width also caps the single-family length checked in xExtraiDados.
        ApolloAPI.sx_CreateField("NOME", "C", 40, 0)
        ApolloAPI.sx_CreateField("FAM", "C", 5, 0)
        ' Numeric fields are 15 wide with 5 decimals, matching the doubles read from the product
        ' table.
        ApolloAPI.sx_CreateField("ECOVALOR", "N", 15, 5)
        ApolloAPI.sx_CreateField("VENDA1", "N", 15, 5)
        ApolloAPI.sx_CreateField("VENDA2", "N", 15, 5)
        ApolloAPI.sx_CreateField("VENDA3", "N", 15, 5)
        ApolloAPI.sx_CreateField("VENDA4", "N", 15, 5)
        ApolloAPI.sx_CreateField("VENDA5", "N", 15, 5)
        ApolloAPI.sx_CreateField("VENDA6", "N", 15, 5)
        '
        'Cria ficheiro com a estrutura definida
        ApolloAPI.sx_CreateExec()
        ' The structure must be written and the table closed before it can be reopened exclusively
        ' to build the index.
        ApolloAPI.sx_Close()

        '--------------------------
        'CRIA INDICES DO FICHEIRO
        '-------------------------
        w_area = ApolloAPI.sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' Key FAM+PRODUTO keeps rows grouped by family, then product, as records are appended
        ' under this tag.
        w_area = ApolloAPI.sx_IndexTag(w_dbc, "TmpCdx1", "FAM+PRODUTO", 0, 0, "")
        ApolloAPI.sx_Close()
        '
        Return True

    End Function

    ''' <summary>
    ''' w_comp is the number of leading characters of a product code that are treated as its family.
    ''' Every validation failure shows a message and sets mResult to "0" before any table is opened.
    ''' </summary>
    Function xExtraiDados()
        'Extrai da Filtro Produto
        Dim w_comp As Object
        Dim w_item As Object
        Dim w_cnt As Object                     'cont regs processados

        If sSelType.CheckedIndex = 0 Then
            ' "All" mode uses the prefix length mClassLen.
            w_comp = mClassLen
        ElseIf sSelType.CheckedIndex = 1 Then
            '
            If Trim(sFamFrom.EditText) = "" Or Trim(sFamTo.EditText) = "" Then
                MsgBox("Tem de entrar familia desde / até", MsgBoxStyle.Exclamation)
                mResult = "0"
                Return True
            End If
            '
            If Len(Trim(sFamFrom.EditText)) <> Len(Trim(sFamTo.EditText)) Then
                MsgBox("Familia desde / até têm de ter o mesmo comprimento", MsgBoxStyle.Exclamation)
                mResult = "0"
                Return True
            End If
            '
            If Trim(sFamFrom.EditText) > Trim(sFamTo.EditText) Then
                MsgBox("Familia desde não pode ser menor que Familia até", MsgBoxStyle.Exclamation)
                mResult = "0"
                Return True
            End If
            '
            w_comp = Len(Trim(sFamFrom.EditText))
        ElseIf sSelType.CheckedIndex = 2 Then
            If Trim(sFam.Text) = "" Then
                MsgBox("Tem de entrar lista de familias", MsgBoxStyle.Exclamation)
                mResult = "0"
                Return True
            End If
            '
            If InStr(sFam.Text, ",") > 0 Then
                ' The length of the first list entry sets the prefix length; for example, "AB,CD"
                ' gives InStr = 3, so w_comp = 2.
                w_comp = InStr(sFam.Text, ",") - 1
            Else
                w_comp = Len(Trim(sFam.Text))
                ' A single family is limited to 5 characters, the width of the FAM field.
                If w_comp > 5 Then
                    MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation)
                    mResult = "0"
                    Return True
                End If
            End If
            '
        End If
        '
        'Disable Button Until End
        btnPrint.Enabled = False
        ' The buttons are disabled here, after validation, so a rejected filter leaves them
        ' usable.
        btnReturn.Enabled = False

        ' The product table is opened shared, while the temporary table is opened exclusive below.
        Dim w_prod As Object = DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
        Dim w_file1
        '
        'Select No Index To write
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFPRO1"))        'Default Order
        '
        'Select New File
        w_file1 = ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        '
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("TmpCdx1"))
        '
        'Select Product File
        ApolloAPI.sx_Select(w_prod)
        '
        'Get All In Order
        ApolloAPI.sx_GoTop()
        ' Every 50 records advance the bar by one unit. With Maximum 250, one phase covers 12,500
        ' records.
        w_cnt = 0
        w_item = 1
        '
        'Start Progress Info
        lblFase.Visible = True
        lblFase.Text = "Fase " & w_item
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Step = 10
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250
        While ApolloAPI.sx_Eof() = 0
            w_cnt = w_cnt + 1
            If w_cnt Mod 50 = 0 Then
                Dim w_tot
                w_tot = CInt(w_cnt / 50)
                If w_tot >= UltraProgressBar1.Maximum Then
                    ' Example: at w_cnt = 12,500, w_tot = 250 reaches Maximum, so the count
                    ' restarts at 50 and the phase number increases. The next update comes at
                    ' w_cnt = 100, giving w_tot = 2.
                    w_cnt = 50
                    w_tot = 0
                    w_item = w_item + 1
                    lblFase.Text = "Fase " & w_item
                    lblFase.Refresh()
                End If
                UltraProgressBar1.Value = w_tot
                UltraProgressBar1.Refresh()
            End If
            '----------------------
            mProduct = ApolloAPI.sx_GetString("P_PRODUCT")      'GET PRODUCT CODE
            Dim w_nome = ApolloAPI.sx_GetString("P_NAME")      'GET PRODUCT NAME
            Dim w_ecovalor = ApolloAPI.sx_GetDouble("P_ECOVALOR") 'GET PRODUCT ECO
            Dim w_venda1 = ApolloAPI.sx_GetDouble("P_VEN1E") 'GET SALE PRICE
            Dim w_venda2 = ApolloAPI.sx_GetDouble("P_VEN2E") 'GET SALE PRICE
            Dim w_venda3 = ApolloAPI.sx_GetDouble("P_VEN3E") 'GET SALE PRICE
            Dim w_venda4 = ApolloAPI.sx_GetDouble("P_VEN4E") 'GET SALE PRICE
            Dim w_venda5 = ApolloAPI.sx_GetDouble("P_VEN5E") 'GET SALE PRICE
            Dim w_venda6 = ApolloAPI.sx_GetDouble("P_VEN6E") 'GET SALE PRICE
            ' Mid returns the whole code if it is shorter than w_comp.
            Dim w_fam = Mid(mProduct, 1, w_comp)            'GET PRODUCT FAM
            Dim w_sel = True   'Default Write Record
            '
            '--------------
            'Check Filters
            '--------------
            '
            'Only Eco Value
            If sEcovalor.Checked Then
                ' Zero and negative eco-values are both excluded.
                If w_ecovalor <= 0 Then
                    w_sel = False
                End If
            End If
            '
            If sSelType.CheckedIndex = 1 Then
                ' The prefix is compared as a string against the trimmed limits, so both ends of
                ' the range are included.
                If w_fam < Trim(sFamFrom.EditText) Or w_fam > Trim(sFamTo.EditText) Then
                    w_sel = False
                End If
            ElseIf sSelType.CheckedIndex = 2 Then
                ' A product is kept when its family equals a whole comma-separated entry of the list.
                If InStr("," & Replace(Replace(Trim(sFam.Text), " ,", ","), ", ", ",") & ",", "," & w_fam & ",") = 0 Then
                    ' The list is normalized to ",A,B," and searched for ",fam,", so a partial
                    ' entry never matches.
                    w_sel = False
                End If
            End If
            '
            If w_sel = True Then
                '
                'Select Temp File
                ApolloAPI.sx_Select(w_file1)
                ApolloAPI.sx_AppendBlank()
                ApolloAPI.sx_PutString("PRODUTO", mProduct)
                ApolloAPI.sx_PutString("NOME", w_nome)
                ApolloAPI.sx_PutString("FAM", w_fam)
                ApolloAPI.sx_PutDouble("ECOVALOR", w_ecovalor)
                ApolloAPI.sx_PutDouble("VENDA1", w_venda1)
                ApolloAPI.sx_PutDouble("VENDA2", w_venda2)
                ApolloAPI.sx_PutDouble("VENDA3", w_venda3)
                ApolloAPI.sx_PutDouble("VENDA4", w_venda4)
                ApolloAPI.sx_PutDouble("VENDA5", w_venda5)
                ApolloAPI.sx_PutDouble("VENDA6", w_venda6)
            End If
            '
            ApolloAPI.sx_Select(w_prod)
            ' The product area is reselected before Skip; otherwise Skip would move the temporary
            ' table instead.
            ApolloAPI.sx_Skip(1)
        End While
        '
        ApolloAPI.sx_CloseAll()
        ' Fills the bar at the end, whatever phase the count reached.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        mResult = "1"        'Set To View Data
        Return True

    End Function

End Class
