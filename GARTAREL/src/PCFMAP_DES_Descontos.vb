' Lets the user choose a discount map (clients, suppliers or both), an optional client range and a
' family, then builds a temporary table of the matching discount records and opens the print
' dialog. Load fills the client range combos and the family grid from their files. Print checks
' the range, then calls xCriaTempFile and xExtraiDados in that order, since extraction opens the
' file that creation builds. Both use the w_file path set in btnPrint_Click. Report settings go
' into shared variables before the CRPrint dialog is shown.
Imports Apollo.ApolloAPI

Public Class PCFMAP_DES_Descontos

    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312
    Dim mTop1 As Integer = 80
    Dim mTop2 As Integer = 104
    Dim mLef As Integer = 208
    Dim mRig As Integer = 412

    ''' <summary>
    ''' Temp table path without extension; set in btnPrint_Click and read by xExtraiDados, while
    ''' xCriaTempFile's ByRef parameter of the same name shadows it.
    ''' </summary>
    Dim w_file As String

    Private Sub PCFMAP_DES_Descontos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Captions are set first, so the radio items exist with their labels before index 0 is
        ' selected below.
        set_prompts(mLang)

        rbMapType.CheckedIndex = 0

        ' carrega combos de Clientes
        sDesde.Items.Clear()
        sAte.Items.Clear()

        ' Both combos are filled in the same NORVALIA1 traversal, so the same index refers to the
        ' same client code in each list.
        XUSE(fNORVALIA, "SHARE")

        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        Do While sx_Eof = 0
            sDesde.Items.Add(sx_GetString("C_CLIENT"))
            sAte.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        ' Closing this area means the family file opened next becomes the current area for the
        ' following sx_ calls.
        sx_Close()

        ' cade escolha de Familias
        XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))

        ' Tenta dar visivel 8
        sFam.MaxVisible = 8

        sx_GoTop()

        ' IN_q tracks the row just added, so column 0 gets the family code and column 1 its name.
        Dim IN_q = 0
        Do While sx_Eof = 0
            sFam.AddRow()
            sFam.ItemText(IN_q, 0) = sx_GetString("F_CODE")
            sFam.ItemText(IN_q, 1) = sx_GetString("F_NAME")
            IN_q = IN_q + 1
            sx_Skip(1)
        Loop

        sx_Close()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Accepted cases are no range (both blank) or a full range (both filled). Exactly one
        ' filled end is rejected before any file is touched.
        If (Trim(sDesde.Text) = "" And Trim(sAte.Text) = "") Or (Trim(sDesde.Text) <> "" And Trim(sAte.Text) <> "") Then
        Else
            MsgBox("Clientes desde/até inválidos", MsgBoxStyle.Critical, mSystemName)
            Exit Sub
        End If

        ' A fixed name in the temp folder, so each print replaces the previous table.
        w_file = mTempFolder & "T0000DES"

        xCriaTempFile(w_file)

        xExtraiDados()

        mReport = mPath8 & "CR_PCFDES.rpt"
        mSubRep = ""
        mSubRep2 = ""
        mChangeSeq = True
        ' Fixed sort key and an empty filter are handed to the print form through these shared
        ' variables.
        mSelectedSort = "FAM"
        mPrtFilter = ""

        If rbMapType.CheckedIndex = 0 Then
            mRepName = "Tabela de Descontos - Clientes"
        ElseIf rbMapType.CheckedIndex = 1 Then
            mRepName = "Tabela de Descontos - Fornecedores"
        ElseIf rbMapType.CheckedIndex = 2 Then
            mRepName = "Descontos de Clientes e Fornecedores"
        End If

        ' The report file is only checked after the temp table has already been built and filled.
        If IO.File.Exists(mReport) = False Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical, Nothing)
            Exit Sub
        End If

        Dim rep0 As New CRPrint
        Dim frm As New CRPrint
        frm.ShowDialog()
        frm.Dispose()
        rep0.Dispose()

        ' The selection form closes once the print dialog returns.
        Me.Dispose()


    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Deletes any old DBF and CDX, creates the table in SDEFOX format, then reopens it exclusively
    ''' to build tag TmpCdx1, which orders rows by type, client, class and start date.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        ' Criacao do ficheiro temporario

        IO.File.Delete(w_file & ".DBF")
        Dim w_cdx As String
        w_cdx = w_file & ".CDX"
        IO.File.Delete(w_cdx)

        Dim w_alias As String
        Dim w_ord As Object
        Dim w_myreturn As Object

        w_alias = "Tmp"

        w_myreturn = sx_CreateNew(w_file & ".DBF", w_alias, SDEFOX, 21)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("CLASSE", "C", 3, 0)
        sx_CreateField("NIVEL", "C", 3, 0)
        ' Discount values keep one decimal place and prices keep five.
        sx_CreateField("DESCT1", "N", 12, 1)
        sx_CreateField("DESCT2", "N", 12, 1)
        sx_CreateField("DESCT3", "N", 12, 1)
        sx_CreateField("DESCT4", "N", 12, 1)
        sx_CreateField("COMB", "N", 12, 1)
        sx_CreateField("INICIO", "D", 8, 0)
        sx_CreateField("FIM", "D", 8, 0)
        sx_CreateField("PROD1", "C", 16, 0)
        sx_CreateField("PRC1", "N", 12, 5)
        sx_CreateField("PROD2", "C", 16, 0)
        sx_CreateField("PRC2", "N", 12, 5)
        sx_CreateField("PROD3", "C", 16, 0)
        sx_CreateField("PRC3", "N", 12, 5)
        sx_CreateField("PROD4", "C", 16, 0)
        sx_CreateField("PRC4", "N", 12, 5)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("FAM", "C", 40, 0)
        sx_CreateExec()
        sx_Close()

        w_myreturn = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' DTOS turns the date into a yyyymmdd string, so concatenated keys sort chronologically
        ' within the same type, client and class.
        w_ord = sx_IndexTag(w_cdx, "TmpCdx1", "TIPO+CLIENTE+CLASSE+DTOS(INICIO)", 0, 0, "")
        sx_Close()


    End Function
    ''' <summary>
    ''' Opens the discount file, the temp table and three lookup files. Each open makes its area
    ''' current, so each SetOrder applies to the file just opened. Re-selecting the discount area
    ''' afterwards makes it the driver of the loop.
    ''' </summary>
    Public Function xExtraiDados()

        Dim In_q As Integer
        Dim w_flag As Object
        Dim w_nome As Object
        Dim w_fam As Object
        Dim w_com As Object
        Dim w_i1 As Object
        Dim w_i2 As Object
        Dim w_i3 As Object
        Dim w_i4 As Object
        Dim w_p1 As Object
        Dim w_p2 As Object
        Dim w_p3 As Object
        Dim w_p4 As Object
        Dim w_ini As Object
        Dim w_fim As Object
        Dim w_cli As Object
        Dim w_fich As Object
        Dim w_ftemp As Object
        Dim w_myreturn As Object

        w_myreturn = XUSE(fPCFDES, "SHARE")
        sx_SetOrder(sx_TagArea("PCFDES1"))
        w_ftemp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        w_cli = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        Dim w_for = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        w_fich = XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sx_Select(CShort(w_myreturn))

        ' The seek only places the cursor at the first record of the type. The loop runs to end of
        ' file, so later records of other types are dropped by the w_flag test, not by stopping
        ' early.
        If rbMapType.CheckedIndex = 0 Then
            sx_Seek("C")
        ElseIf rbMapType.CheckedIndex = 1 Then
            sx_Seek("F")
        Else
            sx_GoTop()
        End If

        In_q = 0

        Do While sx_Eof = 0

            ' mType, mDesctCd and the discount values are shared variables overwritten for every
            ' record.
            mType = sx_GetString("D_TYPE")

            w_nome = sx_GetString("D_CLIENT")
            mDesctCd = sx_GetString("D_DESCT_CD")

            w_flag = True

            If rbMapType.CheckedIndex = 0 Then
                If mType <> "C" Then
                    w_flag = False
                End If
            ElseIf rbMapType.CheckedIndex = 1 Then
                If mType <> "F" Then
                    w_flag = False
                End If
            End If


            ' The range applies only when Desde is filled, and btnPrint_Click then ensures Ate is
            ' filled too. Codes are compared as strings, so both ends are inclusive.
            If Trim(sDesde.Text) <> "" Then
                If (w_nome < sDesde.Text) Or (w_nome > sAte.Text) Then
                    w_flag = False
                End If
            End If

            ' Family filter compares the trimmed discount class code with the text typed or picked
            ' in the family grid.
            If Trim(sFam.EditText) <> "" Then
                If Trim(mDesctCd) <> Trim(sFam.EditText) Then
                    w_flag = False
                End If
            End If

            If w_flag = True Then

                In_q = In_q + 1

                mNivel = sx_GetString("D_NIVEL")

                mDesct1 = sx_GetDouble("D_DESCT")
                mDesct2 = sx_GetDouble("D_DESCT2")
                mDesct3 = sx_GetDouble("D_DESCT3")
                mDesct4 = sx_GetDouble("D_DESCT4")

                w_ini = xx_GetDateString("D_INICIO")
                w_fim = xx_GetDateString("D_FIM")

                w_p1 = sx_GetString("D_PROD1")
                w_i1 = sx_GetDouble("D_PRE1")

                w_p2 = sx_GetString("D_PROD2")
                w_i2 = sx_GetDouble("D_PRE2")

                w_p3 = sx_GetString("D_PROD3")
                w_i3 = sx_GetDouble("D_PRE3")

                w_p4 = sx_GetString("D_PROD4")
                w_i4 = sx_GetDouble("D_PRE4")

                ' A supplier's discount takes its name from the supplier file.
                sx_Select(CShort(If(mType = "F", w_for, w_cli)))
                ' A missing key leaves the name blank instead of stopping the row.
                sx_Seek(w_nome)
                If sx_Eof = 0 Then
                    w_com = sx_GetString(If(mType = "F", "F_NAME", "C_NAME"))
                Else
                    w_com = ""
                End If

                ' The family description is looked up by the discount class code in PCFFAM1 order.
                sx_Select(CShort(w_fich))
                sx_Seek(mDesctCd)
                If sx_Eof = 0 Then
                    w_fam = sx_GetString("F_NAME")
                Else
                    w_fam = ""
                End If


                ' The put calls below write to the current area, so the temp table must be
                ' selected before appending.
                sx_Select(CShort(w_ftemp))

                sx_AppendBlank()

                sx_PutString("TIPO", mType)
                sx_PutString("CLIENTE", w_nome)
                sx_PutString("CLASSE", mDesctCd)

                sx_PutString("NIVEL", mNivel)


                sx_PutDouble("DESCT1", mDesct1)
                sx_PutDouble("DESCT2", mDesct2)
                sx_PutDouble("DESCT3", mDesct3)
                sx_PutDouble("DESCT4", mDesct4)


                Dim mtot
                ' Rows with no discounts at all store 0 instead of going through the cascade.
                If mDesct1 = 0 And mDesct2 = 0 And mDesct3 = 0 And mDesct4 = 0 Then
                    mtot = 0
                Else
                    ' Discounts are applied in sequence to what remains. For 10, 5, 0, 0, the
                    ' remaining value goes 100 → 90 → 85.5 → 85.5 → 85.5, and COMB is 100 − 85.5 =
                    ' 14.5. Rounding to one decimal matches COMB's field width.
                    mtot = 100 - (100 * mDesct1 / 100)
                    mtot = mtot - (mtot * mDesct2 / 100)
                    mtot = mtot - (mtot * mDesct3 / 100)
                    mtot = mtot - (mtot * mDesct4 / 100)
                    mtot = Round(100 - mtot, 1)
                End If

                sx_PutDouble("COMB", mtot)

                sx_PutDateString("INICIO", w_ini)
                sx_PutDateString("FIM", w_fim)

                sx_PutString("PROD1", w_p1)
                sx_PutDouble("PRC1", w_i1)

                sx_PutString("PROD2", w_p2)
                sx_PutDouble("PRC2", w_i2)

                sx_PutString("PROD3", w_p3)
                sx_PutDouble("PRC3", w_i3)

                sx_PutString("PROD4", w_p4)
                sx_PutDouble("PRC4", w_i4)

                sx_PutString("NOME", w_com)
                sx_PutString("FAM", w_fam)

            End If

            ' The discount area must be current again before skipping, or the skip and the Eof
            ' test would act on the temp table.
            sx_Select(CShort(w_myreturn))

            sx_Skip(1)

        Loop

        ' Closing every area releases the exclusive hold on the temp table before the report is
        ' opened.
        sx_CloseAll()

    End Function
    ''' <summary>
    ''' Sets captions for language codes p, e and s. Any other code leaves the designer text in
    ''' place.
    ''' </summary>
    Public Function set_prompts(ByVal mLang As String)

        If mLang = "p" Then
            Me.Text = "Dranovik 2000 - Critério de Selecção"
            UltraLabel1.Text = "Tabela de Descontos"
            btnPrint.Text = "Imprime"
            btnCancel.Text = "Desiste"
            lCli.Text = "Cliente"
            GroupBox1.Text = "Tipo de Mapa"
            rbMapType.Items(0).DisplayText = "Clientes"
            rbMapType.Items(1).DisplayText = "Fornecedores"
            rbMapType.Items(2).DisplayText = "Todos"
        ElseIf mLang = "e" Then
            Me.Text = "Dranovik 2000 - Selection Criteria"
            UltraLabel1.Text = "Discounts Table"
            btnPrint.Text = "Print"
            btnCancel.Text = "Cancel"
            lCli.Text = "Client"
            GroupBox1.Text = "Map Type"
            rbMapType.Items(0).DisplayText = "Client"
            rbMapType.Items(1).DisplayText = "Suppliers"
            rbMapType.Items(2).DisplayText = "All"
        ElseIf mLang = "s" Then
            Me.Text = "Dranovik 2000 - Criterio de Seleccion"
            UltraLabel1.Text = "Tabela de Descuentos"
            btnPrint.Text = "Imprimir"
            btnCancel.Text = "Cancelar"
            lCli.Text = "Cliente"
            GroupBox1.Text = "Tipo de Listado"
            rbMapType.Items(0).DisplayText = "Clientes"
            rbMapType.Items(1).DisplayText = "Provedores"
            rbMapType.Items(2).DisplayText = "Todos"
        End If

    End Function

    Private Sub PCFMAP_DES_Descontos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Escape closes the form the same way Cancel does.
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If

    End Sub
End Class
