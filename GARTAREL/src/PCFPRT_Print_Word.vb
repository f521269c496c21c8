''' <summary>
''' Gathers the data for printing a quote or an order. On load it reads the current operator's saved
''' table style, header-text path, footer-text path and template path for the active function, and
''' fills the style grid. The Word and Print buttons both run xSetupDocument. It checks that the
''' three files exist, can save the choices back to the operator record, collects client, document
''' and vendor data, and reads both text files into the mStd fields. It then has xCriaTempFile build
''' an empty temp table and xExtraiDados fill it with one formatted row per item line, both reaching
''' the table through the path kept in w_file.
''' </summary>
Public Class PCFPRT_Print_Word

    ''' <summary>
    ''' Base path, without extension, of the temp item table. xSetupDocument sets it so that
    ''' xExtraiDados can reopen the table that xCriaTempFile has just created.
    ''' </summary>
    Dim w_file As String

    ''' <summary>
    ''' These four first hold the values loaded from the operator record or the defaults.
    ''' xSetupDocument later overwrites mStdText1 and mStdText2 with the full contents of the header
    ''' and footer files, not their paths.
    ''' </summary>
    Private mStdTemplate As String
    Private mStdText1 As String
    Private mStdText2 As String
    Private mStdTableFmt As String

    ''' <summary>
    ''' Accepts only an exact operator match (sx_Found). Otherwise the form shows an error and
    ''' disposes itself before the grid is filled.
    ''' </summary>
    Private Sub PCFPRT_Print_Word_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        DranovikX.XUSE(Dranovik1.fPCFOPE, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFOPE"))
        Apollo.ApolloAPI.sx_Seek((Dranovik1.mOper))

        If Apollo.ApolloAPI.sx_Found Then
            ' Only "ECL" selects the O_ECL_ fields; any other function value loads the O_ORC_ set.
            If Dranovik1.mFunction = "ECL" Then
                sFormat.EditText = Apollo.ApolloAPI.sx_GetString("O_ECL_FMT")
                sHeader.Text = Apollo.ApolloAPI.sx_GetString("O_ECL_TX1")
                sBottom.Text = Apollo.ApolloAPI.sx_GetString("O_ECL_TX2")
                sTemplate.Text = Apollo.ApolloAPI.sx_GetString("O_ECL_TPL")
            Else
                sFormat.EditText = Apollo.ApolloAPI.sx_GetString("O_ORC_FMT")
                sHeader.Text = Apollo.ApolloAPI.sx_GetString("O_ORC_TX1")
                sBottom.Text = Apollo.ApolloAPI.sx_GetString("O_ORC_TX2")
                sTemplate.Text = Apollo.ApolloAPI.sx_GetString("O_ORC_TPL")
            End If
            Apollo.ApolloAPI.sx_Close()
        Else
            Apollo.ApolloAPI.sx_Close()
            MsgBox("Código de Operador " & Dranovik1.mOper & " inválido", MsgBoxStyle.Critical)
            Me.Dispose()
            Exit Sub
        End If

        ' Blank saved values fall back to fixed defaults. The footer default is applied only
        ' together with the header default, so a saved header with a blank footer leaves the
        ' footer blank.
        If Trim(sFormat.Text) = "" Then
            sFormat.Text = "Classic4"
        End If
        If Trim(sHeader.Text) = "" Then
            sHeader.Text = "E:\pcf32\Orc1C.txt"
            sBottom.Text = "E:\pcf32\Orc1R.txt"
        End If
        If Trim(sTemplate.Text) = "" Then
            sTemplate.Text = "E:\pcf32\Laser1.dot"
        End If

        mStdTableFmt = sFormat.Text
        mStdText1 = sHeader.Text
        mStdText2 = sBottom.Text
        mStdTemplate = sTemplate.Text

        sFormat.AllHeaderCaptions = "Format"

        ' Of the 44 slots, indexes 0 to 41 are filled and loaded into the grid, one row per name,
        ' so grid row i shows StyleNames(i).
        Dim StyleNames(43) As String
        StyleNames(0) = "Simple 1"
        StyleNames(1) = "Simple 2"
        StyleNames(2) = "Simple 3"
        StyleNames(3) = "Classic 1"
        StyleNames(4) = "Classic 2"
        StyleNames(5) = "Classic 3"
        StyleNames(6) = "Classic 4"
        StyleNames(7) = "Colorful 1"
        StyleNames(8) = "Colorful 2"
        StyleNames(9) = "Colorful 3"
        StyleNames(10) = "Columns 1"
        StyleNames(11) = "Columns 2"
        StyleNames(12) = "Columns 3"
        StyleNames(13) = "Columns 4"
        StyleNames(14) = "Columns 5"
        StyleNames(15) = "Grid 1"
        StyleNames(16) = "Grid 2"
        StyleNames(17) = "Grid 3"
        StyleNames(18) = "Grid 4"
        StyleNames(19) = "Grid 5"
        StyleNames(20) = "Grid 6 "
        StyleNames(21) = "Grid 7"
        StyleNames(22) = "Grid 8"
        StyleNames(23) = "List 1"
        StyleNames(24) = "List 2"
        StyleNames(25) = "List 3"
        StyleNames(26) = "List 4"
        StyleNames(27) = "List 5"
        StyleNames(28) = "List 6"
        StyleNames(29) = "List 7"
        StyleNames(30) = "List 8"
        StyleNames(31) = "3DEffects 1"
        StyleNames(32) = "3DEffects 2"
        StyleNames(33) = "3DEffects 3"
        StyleNames(34) = "Contemporary"
        StyleNames(35) = "Elegant"
        StyleNames(36) = "Professional"
        StyleNames(37) = "Subtle 1"
        StyleNames(38) = "Subtle 2"
        StyleNames(39) = "Web 1"
        StyleNames(40) = "Web 2"
        StyleNames(41) = "Web 3"
        For i = 0 To 41
            sFormat.AddRow()
            sFormat.ItemText(i, 0) = StyleNames(i)
        Next i


        ' Memorize starts unchecked on every load, so the operator profile is written only when
        ' the user ticks it for this run.
        sMemoriza.Checked = False
        sAutoSave.Checked = True
    End Sub

    ''' <summary>
    ''' Both buttons go through xSetupDocument; only the string passed differs.
    ''' </summary>
    Private Sub btnWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWord.Click
        xSetupDocument("No Print")
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        xSetupDocument("Print")
    End Sub

    ''' <summary>
    ''' Every failed check jumps to Exit_Sub, which sits after Me.Dispose. The form therefore stays
    ''' open so the user can correct paths, and only a complete run closes it.
    ''' </summary>
    Function xSetupDocument(ByVal mPrintInd)
        Dim mTableFmt
        Dim mText1 As String
        Dim mText2 As String
        Dim mTemplate

        Dim RecordToPrint As Object
        Dim mCompany
        Dim mName
        Dim mAddr1
        Dim mAddr2
        Dim mCity
        Dim mPostal
        Dim mPtlNm
        Dim mTele
        Dim mCountry
        Dim mContact, mVend, mDate, mRef
        Dim mTtlItm
        Dim mNameVend
        Dim mHeader As String

        ' Values are trimmed before the existence checks and before the save, so stored paths
        ' carry no outer spaces.
        mTableFmt = Trim(sFormat.EditText)
        mText1 = Trim(sHeader.Text)
        mText2 = Trim(sBottom.Text)
        mTemplate = Trim(sTemplate.Text)


        If Not System.IO.File.Exists(mText1) Then
            MsgBox("O ficheiro " & mText1 & " não existe", MsgBoxStyle.Critical)
            GoTo Exit_Sub
        End If
        If Not System.IO.File.Exists(mText2) Then
            MsgBox("O ficheiro " & mText2 & " não existe", MsgBoxStyle.Critical)
            GoTo Exit_Sub
        End If
        If Not System.IO.File.Exists(mTemplate) Then
            MsgBox("O ficheiro " & mTemplate & " não existe", MsgBoxStyle.Critical)
            GoTo Exit_Sub
        End If
        If sMemoriza.Checked Then
            ' The operator table is opened exclusively here because it is written to. Load opens
            ' it shared, since load only reads it.
            DranovikX.XUSE(Dranovik1.fPCFOPE, _
                           "EXCLUSIVE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFOPE"))
            Apollo.ApolloAPI.sx_Seek((Dranovik1.mOper))

            If Apollo.ApolloAPI.sx_Found Then
                ' Only "ORC" selects the O_ORC_ fields here; any other value writes the O_ECL_
                ' set. Commit comes before close so the four values are stored.
                If Dranovik1.mFunction = "ORC" Then
                    Apollo.ApolloAPI.sx_PutString("O_ORC_FMT", mTableFmt)
                    Apollo.ApolloAPI.sx_PutString("O_ORC_TX1", mText1)
                    Apollo.ApolloAPI.sx_PutString("O_ORC_TX2", mText2)
                    Apollo.ApolloAPI.sx_PutString("O_ORC_TPL", mTemplate)
                Else
                    Apollo.ApolloAPI.sx_PutString("O_ECL_FMT", mTableFmt)
                    Apollo.ApolloAPI.sx_PutString("O_ECL_TX1", mText1)
                    Apollo.ApolloAPI.sx_PutString("O_ECL_TX2", mText2)
                    Apollo.ApolloAPI.sx_PutString("O_ECL_TPL", mTemplate)
                End If

                Apollo.ApolloAPI.sx_Commit()
                Apollo.ApolloAPI.sx_Close()
                MsgBox("Actualizou o Perfíl de Operador", MsgBoxStyle.Information)
            Else
                MsgBox("Operador not found!?")
                Apollo.ApolloAPI.sx_Close()
            End If
        End If

        RecordToPrint = sFormat.FindItem(0, 0, sFormat.EditText)

        ' Reads the client record for mCliCode whenever the seek leaves the pointer short of end
        ' of file. Dranovik1.mVend is taken from the client first, then replaced below by the
        ' document's own vendor.
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))
        Apollo.ApolloAPI.sx_Seek((Dranovik1.mCliCode))

        If Not Apollo.ApolloAPI.sx_Eof Then
            mName = Trim(Apollo.ApolloAPI.sx_GetString("C_NAME"))
            mCompany = Trim(Apollo.ApolloAPI.sx_GetString("C_SIN"))
            mAddr1 = Trim(Apollo.ApolloAPI.sx_GetString("C_ADDR_1"))
            mAddr2 = Trim(Apollo.ApolloAPI.sx_GetString("C_ADDR_2"))
            mCity = Trim(Apollo.ApolloAPI.sx_GetString("C_CITY"))
            mPostal = Trim(Apollo.ApolloAPI.sx_GetString("C_POSTAL"))
            mPtlNm = Trim(Apollo.ApolloAPI.sx_GetString("C_PTL_NM"))
            mContact = Trim(Apollo.ApolloAPI.sx_GetString("C_TITLE"))
            mTele = Trim(Apollo.ApolloAPI.sx_GetString("C_PHONE2"))
            mCountry = Trim(Apollo.ApolloAPI.sx_GetString("C_COUNTRY"))
            Dranovik1.mVend = Trim(Apollo.ApolloAPI.sx_GetString("C_VEND"))
        End If
        Apollo.ApolloAPI.sx_Close()

        ' The quote or order record supplies the contact (replacing the client's C_TITLE value),
        ' the vendor and the date. If the record is missing, the table is closed before the
        ' message and the form stays open.
        If Dranovik1.mFunction = "ORC" Then
            DranovikX.XUSE(Dranovik1.fPCFORC, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFORC1"))
            Apollo.ApolloAPI.sx_Seek((Dranovik1.mNumber))
            If Not Apollo.ApolloAPI.sx_Eof Then
                mContact = Trim(Apollo.ApolloAPI.sx_GetString("K_CONTACT"))
                Dranovik1.mVend = Trim(Apollo.ApolloAPI.sx_GetString("K_VEND"))
                mDate = Dranovik4.xx_GetDateString("K_ORC_DT")
            Else
                Apollo.ApolloAPI.sx_Close()
                MsgBox("Não encontra Orçamento!", MsgBoxStyle.Critical)
                GoTo Exit_Sub
            End If
        Else
            DranovikX.XUSE(Dranovik1.fPCFECL, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFECL1"))
            Apollo.ApolloAPI.sx_Seek((Dranovik1.mNumber))
            If Not Apollo.ApolloAPI.sx_Eof Then
                mContact = Trim(Apollo.ApolloAPI.sx_GetString("E_CONTACT"))
                Dranovik1.mVend = Trim(Apollo.ApolloAPI.sx_GetString("E_VEND"))
                mDate = Dranovik4.xx_GetDateString("E_DATE")
            Else
                Apollo.ApolloAPI.sx_Close()
                MsgBox("Não encontra Encomenda!", MsgBoxStyle.Critical)
                GoTo Exit_Sub
            End If
        End If
        Apollo.ApolloAPI.sx_Close()
        ' Looks up the vendor's name. When there is no vendor record, xLang supplies a fallback
        ' text, receiving one text per language.
        DranovikX.XUSE(Dranovik1.fPCFVEN, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFVEN1"))
        Apollo.ApolloAPI.sx_Seek((Dranovik1.mVend))
        If Not Apollo.ApolloAPI.sx_Eof Then
            mNameVend = Trim(Apollo.ApolloAPI.sx_GetString("A_NAME"))
        Else
            mNameVend = Dranovik1.xLang("Departamento Comercial", "Sales Department", "Departamento Comericiale", "???")
        End If
        Apollo.ApolloAPI.sx_Close()
        ' Builds the address block as CRLF-separated lines, skipping empty parts. Example: name
        ' "A", city "Lisboa", postal "1000-001", postal name "Lisboa", country "PORTUGAL" gives
        ' "A", CRLF, "1000-001 Lisboa".
        mHeader = ""
        If Len(Trim(mName)) <> 0 Then
            mHeader = mName
        End If
        If Len(Trim(mContact)) <> 0 Then
            mHeader = mHeader & Chr(13) & Chr(10) & mContact
        End If
        If Len(Trim(mAddr1)) <> 0 Then
            mHeader = mHeader & Chr(13) & Chr(10) & mAddr1
        End If
        If Len(Trim(mAddr2)) <> 0 Then
            mHeader = mHeader & Chr(13) & Chr(10) & mAddr2
        End If
        If Len(Trim(mCity)) <> 0 Then
            ' The city is left out when it equals the postal name, because that name already
            ' appears on the postal line.
            If Trim(mCity) <> Trim(mPtlNm) Then
                mHeader = mHeader & Chr(13) & Chr(10) & mCity
            End If
        End If
        ' A postal code is printed only with a postal name. A code without a name adds nothing,
        ' while a name without a code gets its own line.
        If Len(Trim(mPostal)) <> 0 And Len(Trim(mPtlNm)) <> 0 Then
            mHeader = mHeader & Chr(13) & Chr(10) & Trim(mPostal) & " " & Trim(mPtlNm)
        End If
        If Len(Trim(mPostal)) = 0 And Len(Trim(mPtlNm)) <> 0 Then
            mHeader = mHeader & Chr(13) & Chr(10) & mPtlNm
        End If
        ' The country is added for any value other than exactly "PORTUGAL", including a blank one,
        ' which adds an empty line.
        If mCountry <> "PORTUGAL" Then
            mHeader = mHeader & Chr(13) & Chr(10) & mCountry
        End If
        ' Counts the item lines. The tag keeps one document's lines together after the seek, so
        ' the loop stops at the first line whose key differs from mNumber or at end of file.
        mTtlItm = 0
        If Dranovik1.mFunction = "ORC" Then
            DranovikX.XUSE(Dranovik1.fPCFITE, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFITE1"))
            Apollo.ApolloAPI.sx_Seek((Dranovik1.mNumber))
            Do While Apollo.ApolloAPI.sx_GetString("I_ORCAM") = Dranovik1.mNumber And Not Apollo.ApolloAPI.sx_Eof
                mTtlItm = mTtlItm + 1
                Apollo.ApolloAPI.sx_Skip(1)
            Loop
        Else
            DranovikX.XUSE(Dranovik1.fPCFICL, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFICL5"))
            Apollo.ApolloAPI.sx_Seek((Dranovik1.mNumber))
            Do While Apollo.ApolloAPI.sx_GetString("I_NUMBER") = Dranovik1.mNumber And Not Apollo.ApolloAPI.sx_Eof
                mTtlItm = mTtlItm + 1
                Apollo.ApolloAPI.sx_Skip(1)
            Loop
        End If
        Apollo.ApolloAPI.sx_Close()

        If Dranovik1.mFunction = "ECL" Then
            mRef = Dranovik1.xLang("Encomenda Nº: ", "Order Nr.: ", _
                               "Pedido N.: ", "???") & Dranovik1.mNumber
        Else
            mRef = Dranovik1.xLang("Orçamento Nº: ", "Quote Nr.: ", _
                               "Oferta N.: ", "???") & Dranovik1.mNumber
        End If

        ' The stored date is shown as a localized label followed by the short date format of the
        ' current culture.
        Apollo.ApolloAPI.sx_SetCentury(-1)
        mDate = Dranovik1.xLang("Data: ", "Date: ", _
                                "Fecha: ", "???") & FormatDateTime(mDate, DateFormat.ShortDate)

        mCompany = Dranovik1.xLang("Referência: ", "Reference: ", _
                               "Referencia: ", "???") & Dranovik1.mVend
        mCompany = "Fax: " & mTele

        '-- Create temporary file to store item Lines and totals

        mStdText1 = ""
        ' Reads the header file as UTF-8 without encoding detection. Each line is re-terminated
        ' with CRLF, so the result ends with CRLF, and an empty file gives an empty string.
        Dim objReader As New System.IO.StreamReader(mText1, System.Text.Encoding.UTF8, False, 512)
        Dim temp As String
        temp = objReader.ReadLine

        While Not temp Is Nothing
            mStdText1 = mStdText1 + temp + Chr(13) + Chr(10)
            temp = objReader.ReadLine
        End While

        objReader.Close()

        mStdText2 = ""
        ' Reads the footer file the same way as the header file, into mStdText2.
        Dim objReader2 As New System.IO.StreamReader(mText2, System.Text.Encoding.UTF8, False, 512)
        temp = objReader2.ReadLine

        While Not temp Is Nothing
            mStdText2 = mStdText2 + temp + Chr(13) + Chr(10)
            temp = objReader2.ReadLine
        End While

        objReader2.Close()

        ' The temp name is fixed inside the temp folder, so each run replaces the previous run's
        ' table.
        w_file = (Dranovik1.mTempFolder + "T0000WRD")
        ' Order matters here: xExtraiDados opens the table by path and expects it to exist with
        ' the six columns defined in xCriaTempFile.
        Call xCriaTempFile(w_file)

        Call xExtraiDados(Dranovik1.mFunction)

        ' Disposal is reached only after a complete run.
        Me.Dispose()
Exit_Sub:
    End Function

    ''' <summary>
    ''' The ByRef parameter shadows the field of the same name. The old .DBF and .CDX are deleted
    ''' first; File.Delete raises no error when the file is absent, so the first run also works.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        Dim i

        IO.File.Delete(w_file & ".DBF")
        IO.File.Delete(w_file & ".CDX")
        ' sx_CreateNew starts the definition, each sx_CreateField adds a column, and sx_CreateExec
        ' builds the file. All six columns are character fields, so numbers are stored already
        ' formatted as text.
        i = Apollo.ApolloAPI.sx_CreateNew(w_file + ".DBF", "Tmp", Dranovik1.SDEFOX, (6))

        Apollo.ApolloAPI.sx_CreateField("PRODUTO", "C", 12, 0)
        Apollo.ApolloAPI.sx_CreateField("NOME", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("QUANT", "C", 12, 0)
        Apollo.ApolloAPI.sx_CreateField("UNIT", "C", 12, 0)
        Apollo.ApolloAPI.sx_CreateField("VALOR", "C", 12, 0)
        Apollo.ApolloAPI.sx_CreateField("OBS", "C", 40, 0)

        Apollo.ApolloAPI.sx_CreateExec()
        ' Closing lets xExtraiDados reopen the table exclusively.
        Apollo.ApolloAPI.sx_Close()

    End Function

    ''' <summary>
    ''' Appends one temp row per item line of Dranovik1.mNumber. Any function other than "ORC" or
    ''' "ECL" shows a message and leaves the table empty.
    ''' </summary>
    Public Function xExtraiDados(ByVal mFunction)
        Dim r
        Dim w_area
        Dim t_area
        Dim w_produto
        Dim w_desc1
        Dim w_quant
        Dim w_unit
        Dim w_obs
        Dim w_unit_mask
        Dim i_iva_tp
        Dim w_valor
        Dim w_unittp
        Dim w_currency
        Dim w_exchange

        ' Totals restart at zero for each extraction; each item then adds its gross and net
        ' values.
        mTotLiq = 0
        mTotIva = 0

        ' The temp table's area handle is kept so the loop can switch between the source item
        ' table and the temp table; sx_ calls act on whichever area is selected.
        t_area = Apollo.ApolloAPI.sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        '
        '--- store item lines regardless of reading filter ----
        '
        If mFunction = "ORC" Then
            w_area = DranovikX.XUSE(Dranovik1.fPCFITE, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFITE1"))
            Apollo.ApolloAPI.sx_Seek((Dranovik1.mNumber))
            ' Same key-bounded loop as the count in xSetupDocument: it runs while the item belongs
            ' to mNumber and end of file is not reached.
            Do While Apollo.ApolloAPI.sx_GetString("I_ORCAM") = Dranovik1.mNumber And Not Apollo.ApolloAPI.sx_Eof
                w_unittp = Apollo.ApolloAPI.sx_GetString("I_KM")
                mQuant = Apollo.ApolloAPI.sx_GetDouble("I_QUANT")
                mUnit = Apollo.ApolloAPI.sx_GetDouble("I_UNIT")
                mDesct1 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT")
                mDesct2 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT2")
                mDesct3 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT3")
                mDesct4 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT4")
                i_iva_tp = Apollo.ApolloAPI.sx_GetString("I_IVA_TP")
                mTaxaIva = Apollo.ApolloAPI.sx_GetDouble("I_IVA")
                mRound = Apollo.ApolloAPI.sx_GetInteger("I_ROUND")
                mCusto = Apollo.ApolloAPI.sx_GetDouble("I_CUSTO")
                mMoeda = Apollo.ApolloAPI.sx_GetString("I_MOEDA")
                mCambio = Apollo.ApolloAPI.sx_GetDouble("I_CAMBIO")
                ' xCalcItem receives the raw line values. mLiq, mGross and mDec are read right
                ' after it.
                xCalcItem(mQuant, mUnit, mDesct1, mDesct2, _
                          mDesct3, mDesct4, i_iva_tp, mTaxaIva, mMoeda, mCambio)
                w_produto = Trim(Apollo.ApolloAPI.sx_GetString("I_PRODUCT"))
                w_desc1 = Trim(Apollo.ApolloAPI.sx_GetString("I_DESC_1"))
                ' In the quote branch the mask has a 0 placeholder, so a zero quantity prints as
                ' "0".
                w_quant = Format(Apollo.ApolloAPI.sx_GetDouble("I_QUANT"), "###,##0")
                w_obs = Trim(Apollo.ApolloAPI.sx_GetString("I_OBS_EXT"))
                ' The unit price is recomputed from the net line value, so it reflects the
                ' discounts; for example, quantity 4 with net 90 gives 22.50. With zero quantity
                ' the division is skipped and I_UNIT stays as read.
                If mQuant <> 0 Then mUnit = mLiq / mQuant
                ' "K" marks a per-km price, shown scaled by 1000; for example, 0.045 becomes 45.00
                ' followed by the /Km text.
                If w_unittp = "K" Then
                    ' preco por Km
                    mUnit = mUnit * 1000
                    w_unit_mask = "##,##0.00/Km"
                Else
                    ' mDec of 5 selects a five-decimal unit mask; any other value gives two
                    ' decimals.
                    If mDec = 5 Then
                        w_unit_mask = "##,##0.00000"
                    Else
                        w_unit_mask = "#,###,##0.00"
                    End If
                End If
                w_unit = Format(mUnit, w_unit_mask)
                w_valor = Format(mLiq, "##,###,##0.00")

                mTotGross = mTotGross + mGross
                mTotLiq = mTotLiq + mLiq
                ' Selects the temp area to append and commit one row, then reselects the source
                ' area before sx_Skip. Skipping without reselecting would move the temp table
                ' instead.
                Apollo.ApolloAPI.sx_Select(t_area)
                Apollo.ApolloAPI.sx_AppendBlank()
                Apollo.ApolloAPI.sx_PutString("PRODUTO", w_produto)
                Apollo.ApolloAPI.sx_PutString("NOME", w_desc1)
                Apollo.ApolloAPI.sx_PutString("QUANT", w_quant)
                Apollo.ApolloAPI.sx_PutString("UNIT", w_unit)
                Apollo.ApolloAPI.sx_PutString("VALOR", w_valor)
                Apollo.ApolloAPI.sx_PutString("OBS", w_obs)
                Apollo.ApolloAPI.sx_Commit()

                Apollo.ApolloAPI.sx_Select(w_area)
                Apollo.ApolloAPI.sx_Skip(1)
            Loop
        ElseIf mFunction = "ECL" Then
            w_area = DranovikX.XUSE(Dranovik1.fPCFICL, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFICL5"))
            Apollo.ApolloAPI.sx_Seek((Dranovik1.mNumber))
            Do While Apollo.ApolloAPI.sx_GetString("I_NUMBER") = Dranovik1.mNumber And Not Apollo.ApolloAPI.sx_Eof()
                w_produto = Trim(Apollo.ApolloAPI.sx_GetString("I_PRODUCT"))
                w_unittp = Apollo.ApolloAPI.sx_GetString("I_KM")
                mQuant = Apollo.ApolloAPI.sx_GetDouble("I_QUANT")
                mUnit = Apollo.ApolloAPI.sx_GetDouble("I_UNIT")
                mDesct1 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT")
                mDesct2 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT2")
                mDesct3 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT3")
                mDesct4 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT4")
                i_iva_tp = Apollo.ApolloAPI.sx_GetString("I_IVA_TP")
                mTaxaIva = Apollo.ApolloAPI.sx_GetDouble("I_IVA")
                mRound = Apollo.ApolloAPI.sx_GetInteger("I_ROUND")
                mCusto = Apollo.ApolloAPI.sx_GetDouble("I_CUSTO")
                mMoeda = Apollo.ApolloAPI.sx_GetString("I_MOEDA")
                mCambio = Apollo.ApolloAPI.sx_GetDouble("I_CAMBIO")
                xCalcItem(mQuant, mUnit, mDesct1, mDesct2, _
                          mDesct3, mDesct4, i_iva_tp, mTaxaIva, _
                          mMoeda, mCambio)
                w_desc1 = Trim(Apollo.ApolloAPI.sx_GetString("I_DESC_1"))
                ' The order mask has no 0 placeholder, so a zero quantity formats to an empty
                ' string. Observations come from I_OBS here, while quotes use I_OBS_EXT.
                w_quant = Format(Apollo.ApolloAPI.sx_GetDouble("I_QUANT"), "###,###")
                w_obs = Trim(Apollo.ApolloAPI.sx_GetString("I_OBS"))
                If mQuant <> 0 Then mUnit = mLiq / mQuant
                If w_unittp = "K" Then
                    ' preco por Km
                    mUnit = mUnit * 1000
                    w_unit_mask = "##,##0.00/Km"
                Else
                    If mDec = 5 Then
                        w_unit_mask = "##,##0.00000"
                    Else
                        w_unit_mask = "#,###,##0.00"
                    End If
                End If
                w_unit = Format(mUnit, w_unit_mask)
                w_valor = Format(mLiq, "##,###,##0.00")

                mTotGross = mTotGross + mGross
                mTotLiq = mTotLiq + mLiq

                Apollo.ApolloAPI.sx_Select(t_area)
                Apollo.ApolloAPI.sx_AppendBlank()
                Apollo.ApolloAPI.sx_PutString("PRODUTO", w_produto)
                Apollo.ApolloAPI.sx_PutString("NOME", w_desc1)
                Apollo.ApolloAPI.sx_PutString("QUANT", w_quant)
                Apollo.ApolloAPI.sx_PutString("UNIT", w_unit)
                Apollo.ApolloAPI.sx_PutString("VALOR", w_valor)
                Apollo.ApolloAPI.sx_PutString("OBS", w_obs)
                Apollo.ApolloAPI.sx_Commit()

                Apollo.ApolloAPI.sx_Select(w_area)
                Apollo.ApolloAPI.sx_Skip(1)
            Loop
        Else
            ' No rows are appended for other function values; the temp table stays empty but is
            ' still closed below.
            MsgBox("mFunction inválido " & mFunction, MsgBoxStyle.Exclamation)
        End If

        ' Closes both the source and temp areas opened in this method.
        Apollo.ApolloAPI.sx_CloseAll()

    End Function

    ''' <summary>
    ''' Cancel closes the form without saving or creating anything.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnTexts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTexts.Click
        ' Opens PCFWRD modally and disposes it once it returns; nothing from it is read here.
        Dim mTabControl1 As New PCFWRD()
        mTabControl1.ShowDialog()
        mTabControl1.Dispose()
    End Sub
End Class
