' Builds a year-end stock list into a temporary table, then writes that table out as a stock XML
' file. xInventory fills the table F0000IVX in mTempFolder in one of two ways: from a chosen
' physical-inventory file, summing counted quantities per product, or from each product's opening
' stock rolled forward through its stock movements up to 31 December of sYearInv. In both ways it
' leaves out products whose code prefix appears in sExclude, keeps only positive quantities, and
' reports through mResult ("0" when validation stops it, "1" when it completes). xLoadInvXMLNotVal
' reads the same table in its stored order and writes one Stock element per row under a header, so
' it has to run after xInventory has filled the table. Both work through the Apollo API's selected
' work area and reselect an area before each read or write.
Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the form, opens the source tables, and appends one temp row (CAT "M", code,
    ''' description, EAN, quantity, unit, PMC) per kept product. Validation failures leave mResult
    ''' as "0" and return before any table is opened.
    ''' </summary>
    Function xInventory()
        Application.DoEvents()
        Dim mError As Object = False
        Dim _index As Object
        Dim _fam As Object
        ' The family prefix length is the text before the first comma; for example "AB,CD" gives
        ' InStr 3, so _fam is 2. With no comma, the whole trimmed text is the length, and an empty
        ' box gives 0.
        If InStr(sExclude.Text, ",") > 0 Then
            _fam = InStr(sExclude.Text, ",") - 1
        Else
            _fam = Len(Trim(sExclude.Text))
            ' The 5-character limit is checked only when there is no comma; a comma-separated list
            ' is not length-checked.
            If _fam > 5 Then
                MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If
        End If

        Dim _exclude As String
        _exclude = Trim(sExclude.Text)
        Dim _select As Object

        Dim _inventory As Object
        Dim _dec As Object

        ' Builds the cutoff date as a day-first string, so CDate reads it as 31 December of the
        ' typed year only under a day/month culture.
        _inventory = CDate("31/12/" & sYearInv.Text)

        'VALIDA INVENTÁRIO
        If RBInventario.Checked = True Then
            ' An inventory must be chosen in inventory mode before any file is touched.
            If Len(Trim(sSelectInv.Text)) = 0 Then
                MsgBox("Por favor, seleccione um Inventário", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If
        End If

        ' Get Ficheiro Inventário
        Dim _filen As Object
        Dim _temp As Object
        If RBInventario.Checked = True Then

            ' List positions 0 to 11 map to the base name PCFINV and then the suffixes B to L;
            ' fPCFINV gets the table name and _filen gets its .CDX index file.
            If sSelectInv.SelectedIndex = 0 Then
                fPCFINV = mPath1 + "PCFINV"
                _filen = mPath1 + "PCFINV.CDX"
            ElseIf sSelectInv.SelectedIndex = 1 Then
                fPCFINV = mPath1 + "PCFINVB"
                _filen = mPath1 + "PCFINVB.CDX"
            ElseIf sSelectInv.SelectedIndex = 2 Then
                fPCFINV = mPath1 + "PCFINVC"
                _filen = mPath1 + "PCFINVC.CDX"
            ElseIf sSelectInv.SelectedIndex = 3 Then
                fPCFINV = mPath1 + "PCFINVD"
                _filen = mPath1 + "PCFINVD.CDX"
            ElseIf sSelectInv.SelectedIndex = 4 Then
                fPCFINV = mPath1 + "PCFINVE"
                _filen = mPath1 + "PCFINVE.CDX"
            ElseIf sSelectInv.SelectedIndex = 5 Then
                fPCFINV = mPath1 + "PCFINVF"
                _filen = mPath1 + "PCFINVF.CDX"
            ElseIf sSelectInv.SelectedIndex = 6 Then
                fPCFINV = mPath1 + "PCFINVG"
                _filen = mPath1 + "PCFINVG.CDX"
            ElseIf sSelectInv.SelectedIndex = 7 Then
                fPCFINV = mPath1 + "PCFINVH"
                _filen = mPath1 + "PCFINVH.CDX"
            ElseIf sSelectInv.SelectedIndex = 8 Then
                fPCFINV = mPath1 + "PCFINVI"
                _filen = mPath1 + "PCFINVI.CDX"
            ElseIf sSelectInv.SelectedIndex = 9 Then
                fPCFINV = mPath1 + "PCFINVJ"
                _filen = mPath1 + "PCFINVJ.CDX"
            ElseIf sSelectInv.SelectedIndex = 10 Then
                fPCFINV = mPath1 + "PCFINVK"
                _filen = mPath1 + "PCFINVK.CDX"
            ElseIf sSelectInv.SelectedIndex = 11 Then
                fPCFINV = mPath1 + "PCFINVL"
                _filen = mPath1 + "PCFINVL.CDX"
            Else
                ' fPCFINV has not been assigned in this branch, so the message shows whatever
                ' value it held before.
                MsgBox("Erro: Ficheiro de Inventário Inválido: " + fPCFINV, MsgBoxStyle.Critical)
                mResult = "0"
                Exit Function
            End If

            ' The table is opened exclusively here so that the four index tags can be built before
            ' it is read.
            SAFT1.xSAFT_USE(fPCFINV, "EXCLUSIVE")
            ' Each call passes the .CDX path, a tag name and a key expression. Tag PCFINV1
            ' (I_PRODUCT) is the order the grouping loop below depends on.
            _index = Apollo.ApolloAPI.sx_IndexTag(_filen, "PCFINV1", "I_PRODUCT")
            _index = Apollo.ApolloAPI.sx_IndexTag(_filen, "PCFINV2", "I_LOC+I_PRODUCT")
            _index = Apollo.ApolloAPI.sx_IndexTag(_filen, "PCFINV3", "I_NAME")
            _index = Apollo.ApolloAPI.sx_IndexTag(_filen, "PCFINV4", "I_MATRIC+I_SEQ")
            ' An empty inventory file stops the run with mResult "0", after its area is closed.
            If Apollo.ApolloAPI.sx_RecCount = 0 Then
                Apollo.ApolloAPI.sx_Close()
                MsgBox("Ficheiro de Inventário está vazio", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If
            ' The table is closed and then reopened below, so that the tags exist when the order
            ' is set.
            Apollo.ApolloAPI.sx_Close()

        End If

        'Abre ficheiros
        Dim _fpcfpro As Object
        Dim _fpcfmov As Object
        Dim _finv As Object

        If RBInventario.Checked = True Then

            _finv = SAFT1.xSAFT_USE(fPCFINV, "EXCLUSIVE")  'Inventário
            ' Ordering by product puts all lines of one product next to each other, and the
            ' summing loop relies on this.
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFINV1"))

            _fpcfpro = SAFT1.xSAFT_USE(fPCFPRO, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO1"))
            Dim _productCode As String

            ' Create Temporary file
            _temp = Apollo.ApolloAPI.sx_Use(mTempFolder + "F" + "0000" + "IVX", "Temp", OPEN_EXCLUSIVE, SDEFOX)

            'START
            Apollo.ApolloAPI.sx_Select(_finv)
            Apollo.ApolloAPI.sx_GoTop()
            ' Each pass of this loop handles one product group in the inventory table.
            While Apollo.ApolloAPI.sx_Eof() = 0
                Application.DoEvents()
                If mError = False Then

                    'Verifica se existe no PCFINV
                    _productCode = Trim(Apollo.ApolloAPI.sx_GetString("I_PRODUCT"))

                    ' Lines with a blank product code are skipped; the pointer can reach end of
                    ' file here.
                    While Len(Trim(_productCode)) = 0 And Apollo.ApolloAPI.sx_Eof() = 0
                        Apollo.ApolloAPI.sx_Skip(1)
                        _productCode = Trim(Apollo.ApolloAPI.sx_GetString("I_PRODUCT"))
                    End While

                    Label34.Text = _productCode
                    Label34.Refresh()

                    mProdName = Apollo.ApolloAPI.sx_GetString("I_NAME")

                    _dec = 0
                    ' The prefix of length _fam is taken from the product code and used for the
                    ' exclusion test below.
                    _select = Mid(Trim(Apollo.ApolloAPI.sx_GetString("I_PRODUCT")), 1, _fam)
                    ' Adds up I_QUANT over consecutive lines with the same code; for example lines
                    ' of 3, 2 and 5 give _dec 10. The pointer stops on the first line of the next
                    ' product.
                    While Trim(Apollo.ApolloAPI.sx_GetString("I_PRODUCT")) = _productCode And Apollo.ApolloAPI.sx_Eof() = 0
                        _dec = _dec + Apollo.ApolloAPI.sx_GetDouble("I_QUANT")
                        Apollo.ApolloAPI.sx_Skip(1)
                    End While
                    ' Steps back onto the group's last line, so that the outer skip at the bottom
                    ' lands on the next product's first line.
                    Apollo.ApolloAPI.sx_Skip(-1)

                    'Family Exclude
                    Dim _teste As String
                    _teste = "s"
                    ' Exclusion is a substring test: with _exclude "AB,CD", a product "AB123" has
                    ' prefix "AB" and is skipped. An empty exclude box keeps every product.
                    If _exclude <> "" Then
                        If InStr(_exclude, CType(_select, String)) > 0 Then _teste = "n"
                    End If

                    If _teste = "s" Then
                        Apollo.ApolloAPI.sx_Select(_fpcfpro)
                        ' Looks up the product in PCFPRO through tag PCFPRO1 to get its barcode,
                        ' unit and PMC.
                        Apollo.ApolloAPI.sx_Seek(_productCode)
                        Dim _eanCode As String
                        Dim _un As String
                        Dim _epmc As Double

                        ' sx_Found returns -1 on a match. Unknown products still get a row, with
                        ' an empty EAN, unit "UN" and PMC 0.
                        If Apollo.ApolloAPI.sx_Found = -1 Then
                            _eanCode = Apollo.ApolloAPI.sx_GetString("P_BARRAS")
                            _un = Apollo.ApolloAPI.sx_GetString("P_UN")
                            _epmc = Apollo.ApolloAPI.sx_GetDouble("P_EPMC")
                        Else
                            _eanCode = ""
                            _un = "UN"
                            _epmc = 0
                        End If

                        ' Zero or negative totals are not written to the temp table.
                        If _dec <= 0 Then
                            ' VALOR NULO. NÃO INSERE
                        Else
                            Apollo.ApolloAPI.sx_Select(_temp)
                            Apollo.ApolloAPI.sx_AppendBlank()
                            ' The newly appended record is locked before its fields are written.
                            Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo())
                            Apollo.ApolloAPI.sx_PutString("CAT", "M")
                            Apollo.ApolloAPI.sx_PutString("CODE", _productCode)
                            Apollo.ApolloAPI.sx_PutString("DESCR", mProdName)
                            Apollo.ApolloAPI.sx_PutString("EAN", _eanCode)
                            Apollo.ApolloAPI.sx_PutDouble("QUANT", _dec)
                            Apollo.ApolloAPI.sx_PutString("UNIT", _un)
                            Apollo.ApolloAPI.sx_PutDouble("PMC", _epmc)
                        End If

                    End If
                End If
                ' The lookups and appends switch the selected area, so the inventory area is
                ' reselected before advancing.
                Apollo.ApolloAPI.sx_Select(_finv)
                Apollo.ApolloAPI.sx_Skip(1)
            End While

        Else

            ' Movement mode: stock is computed per product from PCFPRO, with both tables opened
            ' shared.
            _fpcfpro = SAFT1.xSAFT_USE(fPCFPRO, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO1"))
            _fpcfmov = SAFT1.xSAFT_USE(fPCFMOV, "SHARE")
            ' Tag PCFMOV3 is the order that the seek and the per-product movement loop below rely
            ' on.
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFMOV3"))
            Dim _productCode As String
            Dim _eanCode As String
            Dim _un As String
            Dim _epmc As Double
            Dim _avgCost As Object

            ' Create Temporary file
            _temp = Apollo.ApolloAPI.sx_Use(mTempFolder + "F" + "0000" + "IVX", "Temp", OPEN_EXCLUSIVE, SDEFOX)

            'START
            Apollo.ApolloAPI.sx_Select(_fpcfpro)
            Apollo.ApolloAPI.sx_GoTop()
            While Apollo.ApolloAPI.sx_Eof() = 0
                Application.DoEvents()
                If mError = False Then
                    'READ PCFPRO
                    _productCode = Trim(Apollo.ApolloAPI.sx_GetString("P_PRODUCT"))
                    _epmc = Apollo.ApolloAPI.sx_GetDouble("P_EPMC")
                    _eanCode = Apollo.ApolloAPI.sx_GetString("P_MO")
                    _eanCode = Apollo.ApolloAPI.sx_GetString("P_BARRAS")
                    mProdName = Apollo.ApolloAPI.sx_GetString("P_NAME")
                    ' The running quantity starts from the product's opening stock P_STK_INI.
                    _dec = Apollo.ApolloAPI.sx_GetDouble("P_STK_INI")
                    ' The starting average cost is the stored stock value converted by mEscEcu and
                    ' divided by the opening quantity; for example 200 / 1 / 10 gives 2.
                    _avgCost = Apollo.ApolloAPI.sx_GetDouble("P_STK_VAL") / mEscEcu / _dec
                    ' The product code is not trimmed before the prefix is cut, unlike in the
                    ' inventory branch.
                    _select = Mid(Apollo.ApolloAPI.sx_GetString("P_PRODUCT"), 1, _fam)
                    _un = Apollo.ApolloAPI.sx_GetString("P_UN")

                    Label34.Text = _productCode
                    Label34.Refresh()

                    'Exclude family
                    Dim _teste As String
                    _teste = "s"
                    If _exclude <> "" Then
                        If InStr(_exclude, CType(_select, String)) > 0 Then _teste = "n"
                    End If
                    If _teste = "s" Then
                        'READ PCFMOV
                        Apollo.ApolloAPI.sx_Select(_fpcfmov)
                        ' The seek positions the pointer on the product's first movement, and the
                        ' loop below walks every following movement with the same A_PRODUCT.
                        Apollo.ApolloAPI.sx_Seek(_productCode)

                        While Trim(Apollo.ApolloAPI.sx_GetString("A_PRODUCT")) = _productCode And Apollo.ApolloAPI.sx_Eof = 0

                            ' A movement counts only if A_STOCK_TP is "S" and its date is after
                            ' mInicioStocks and no later than 31 December of the chosen year.
                            If Apollo.ApolloAPI.sx_GetString("A_STOCK_TP") = "S" And CDate(xx_GetDateString("A_DATE")) > mInicioStocks And CDate(xx_GetDateString("A_DATE")) <= CDate(_inventory) And True = True Then

                                ' mLiq is reset for each counted movement.
                                mLiq = 0
                                Dim _uquant As Double
                                Dim _uprice As Double
                                Dim _udiscount As Double
                                Dim _udiscount2 As Double
                                Dim _udiscount3 As Double
                                Dim _udiscount4 As Double
                                Dim _uivatp As Double
                                Dim _uiva As Double
                                Dim _uround As Double
                                Dim _ucost As Double
                                Dim _ucurrency As String
                                Dim _uexchange As Double


                                _uquant = Apollo.ApolloAPI.sx_GetDouble("A_QUANT")
                                _uprice = Apollo.ApolloAPI.sx_GetDouble("A_UNIT")
                                _udiscount = Apollo.ApolloAPI.sx_GetDouble("A_DESCT")
                                _udiscount2 = Apollo.ApolloAPI.sx_GetDouble("A_DESCT2")
                                _udiscount3 = Apollo.ApolloAPI.sx_GetDouble("A_DESCT3")
                                _udiscount4 = Apollo.ApolloAPI.sx_GetDouble("A_DESCT4")
                                _uivatp = Apollo.ApolloAPI.sx_GetDouble("A_IVA_TP")
                                _uiva = Apollo.ApolloAPI.sx_GetDouble("A_IVA")
                                _uround = Apollo.ApolloAPI.sx_GetInteger("A_ROUND")
                                _ucost = Apollo.ApolloAPI.sx_GetDouble("A_CUSTOS")
                                _ucurrency = Apollo.ApolloAPI.sx_GetString("A_MOEDA")
                                _uexchange = Apollo.ApolloAPI.sx_GetDouble("A_CAMBIO")

                                ' Correct the Quantity Sign
                                If Apollo.ApolloAPI.sx_GetString("A_DOC_TP") = "C" Then 'Compra
                                    ' For document type "C" the quantity sign is flipped, so under
                                    ' an entry type a quantity of 4 lowers _dec by 4.
                                    mQuant = Apollo.ApolloAPI.sx_GetDouble("A_QUANT") * -1
                                Else
                                    mQuant = Apollo.ApolloAPI.sx_GetDouble("A_QUANT")
                                End If

                                ' A_TYPE "0" or "1" is an entry, which adds mQuant; any other type
                                ' is an exit, which subtracts mQuant.
                                If Apollo.ApolloAPI.sx_GetString("A_TYPE") = "0" Or Apollo.ApolloAPI.sx_GetString("A_TYPE") = "1" Then
                                    ' ENTRADA
                                    ' Calcula novo preço
                                    If Apollo.ApolloAPI.sx_GetString("A_DOC_TP") <> "C" Then    ' Ajustes não alteram o preço médio
                                        Dim _value As Double
                                        Dim _value1 As Double
                                        Dim _qtot As Double
                                        ' Weighted average: for _dec 10 at cost 2 plus 5 units at
                                        ' mUnitAfterDiscount 3, this gives (20 + 15) / 15 ≈ 2.333.
                                        ' mUnitAfterDiscount is shared state that this method does
                                        ' not assign.
                                        _value = _dec * _avgCost
                                        _value1 = mUnitAfterDiscount * _uquant
                                        _qtot = _dec + _uquant
                                        ' If the combined quantity is zero or less, the previous
                                        ' average is kept, which avoids dividing by zero.
                                        If _qtot > 0 Then
                                            _avgCost = (_value1 + _value) / _qtot
                                        End If
                                    End If
                                    ' The quantity is added after the cost update, because the
                                    ' cost formula needs the stock as it was before this movement.
                                    _dec = _dec + mQuant
                                Else
                                    ' SAÍDA
                                    _dec = _dec - mQuant
                                End If

                            End If
                            ' Non-matching movements are skipped too, so the loop always advances
                            ' until the product code changes or the file ends.
                            Apollo.ApolloAPI.sx_Skip(1)
                        End While

                        ' As in inventory mode, only positive stock is written, and PMC takes
                        ' P_EPMC.
                        If _dec <= 0 Then
                            ' VALOR NULO. NÃO INSERE
                        Else
                            Apollo.ApolloAPI.sx_Select(_temp)
                            Apollo.ApolloAPI.sx_AppendBlank()
                            Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo())
                            Apollo.ApolloAPI.sx_PutString("CAT", "M")
                            Apollo.ApolloAPI.sx_PutString("CODE", _productCode)
                            Apollo.ApolloAPI.sx_PutString("DESCR", mProdName)
                            Apollo.ApolloAPI.sx_PutString("EAN", _eanCode)
                            Apollo.ApolloAPI.sx_PutDouble("QUANT", _dec)
                            Apollo.ApolloAPI.sx_PutString("UNIT", _un)
                            Apollo.ApolloAPI.sx_PutDouble("PMC", _epmc)
                        End If

                    End If
                Else
                    ' Processing stops at once if mError is set.
                    Exit While
                End If
                ' The products area is reselected before advancing, because the movement and temp
                ' areas were selected in between.
                Apollo.ApolloAPI.sx_Select(_fpcfpro)
                Apollo.ApolloAPI.sx_Skip(1)

            End While

        End If

        ' Closes every open area, including the temp table, which the XML export then reopens.
        Apollo.ApolloAPI.sx_CloseAll()

        Label3.Text = "Completo"
        Label3.Refresh()

        ' "1" is set only on this path, after both loops have finished.
        mResult = "1"


    End Function

    ''' <summary>
    ''' Writes the temp table built by xInventory to the file named in sInvFileName as a StockFile
    ''' XML document. The operator can stop it through mStop.
    ''' </summary>
    Function xLoadInvXMLNotVal()
        btnCancel.Visible = True

        Dim myDocPath As String
        myDocPath = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

        Dim _xMLFile As String
        _xMLFile = Trim(sInvFileName.Text)

        ' mSchemaFile is set to Stock_1_2.xsd in the user's Documents folder; this method writes
        ' the XML without reading that schema.
        mSchemaFile = myDocPath + "\Stock_1_2.xsd"

        'File exists
        Dim _radio As Object
        Dim _title As Object
        ' An existing output file is deleted only after the user confirms. Answering No hides
        ' pBar1 and returns before any file is created.
        If System.IO.File.Exists(_xMLFile) = True Then
            _radio = MsgBox("Ficheiro já existe. Escreve por cima?", MsgBoxStyle.YesNo, _title)
            If _radio = MsgBoxResult.No Then
                pBar1.Visible = False
                Exit Function
            Else
                System.IO.File.Delete(_xMLFile)
            End If
        End If

        ' Create XML User Customers
        Dim _writer As New System.Xml.XmlTextWriter(_xMLFile, System.Text.Encoding.UTF8)
        ' The Finally block closes the writer on every exit, including the operator-stop return
        ' inside the loop.
        Try
        _writer.Formatting = System.Xml.Formatting.Indented
        _writer.Indentation = 4
        ' Passing True to WriteStartDocument declares standalone="yes" in the XML declaration.
        _writer.WriteStartDocument(True)
        _writer.WriteStartElement("ns:StockFile")

        ' The namespace declarations are written as ordinary attributes, which gives the "ns"
        ' prefix used by every element name.
        _writer.WriteStartAttribute("xmlns:doc")
        Dim _aux As Object
        _aux = "urn:schemas-basda-org:schema-extensions:documentation"
        _writer.WriteValue(_aux)
        _writer.WriteEndAttribute()

        _writer.WriteStartAttribute("xmlns:ns")
        _aux = "urn:StockFile:PT_1_02"
        _writer.WriteValue(_aux)
        _writer.WriteEndAttribute()

        _writer.WriteStartAttribute("xmlns:xsi")
        _aux = "http://www.w3.org/2001/XMLSchema-instance"
        _writer.WriteValue(_aux)
        _writer.WriteEndAttribute()

        ' Create Stock Header
        _writer.WriteStartElement("ns:StockHeader")

        _writer.WriteStartElement("ns:FileVersion")
        _writer.WriteValue("1_02")
        _writer.WriteEndElement()

        _writer.WriteStartElement("ns:TaxRegistrationNumber")
        _writer.WriteValue(Trim(sContrib.Text))
        _writer.WriteEndElement()

        _writer.WriteStartElement("ns:FiscalYear")
        _writer.WriteValue(sYearInv.Text)
        _writer.WriteEndElement()

        _writer.WriteStartElement("ns:EndDate")
        ' EndDate is always 31 December of the chosen year, written in year-month-day form, and
        ' matches the cutoff used by xInventory.
        _writer.WriteValue(sYearInv.Text + "-12-31")
        _writer.WriteEndElement()

        _writer.WriteStartElement("ns:NoStock")
        ' WriteValue with a Boolean writes the XML form "false".
        _writer.WriteValue(False)
        _writer.WriteEndElement()

        ' Close Header
        _writer.WriteEndElement()

        ' Abrir ficheiro temporário
        Dim ftmp As Object
        Dim _line As Integer
        mStop = False

        ' Reopens the temp table that xInventory filled and closed; rows are read in their stored
        ' order.
        ftmp = Apollo.ApolloAPI.sx_Use(mTempFolder + "F" + "0000" + "IVX", "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Apollo.ApolloAPI.sx_GoTop()
        _line = 0

        While Apollo.ApolloAPI.sx_Eof = 0

            ' Events are pumped on every tenth row (rows 0, 10, 20 and so on), which is when a
            ' cancel click can set mStop.
            If _line Mod 10 = 0 Then Application.DoEvents()
            _line = _line + 1

            ' On a stop, all areas are closed, a message is logged and mStop is reset before
            ' returning. Because mStop is already False, the message after the loop does not show
            ' on this path.
            If mStop = True Then  ' Parar leitura do ficheiro xml.
                Apollo.ApolloAPI.sx_CloseAll()
                Dim mMsgError As String
                mMsgError = "***** Interrompido pelo Operador"
                xWriterBox(mMsgError)
                btnCancel.Visible = False
                mStop = False
                Exit Function
            End If

            Dim _category As Object
            Dim _code As Object
            Dim _descr As Object
            Dim _ean As Object
            Dim _unit As Object

            _category = Apollo.ApolloAPI.sx_GetString("CAT")
            _code = Trim(Apollo.ApolloAPI.sx_GetString("CODE"))
            _descr = Trim(Apollo.ApolloAPI.sx_GetString("DESCR"))
            _ean = Trim(Apollo.ApolloAPI.sx_GetString("EAN"))
            _unit = Trim(Apollo.ApolloAPI.sx_GetString("UNIT"))
            ' The quantity is read as text and written unchanged, with no number formatting
            ' applied.
            mQuant = Trim(Apollo.ApolloAPI.sx_GetString("QUANT"))

            ' Insert Element
            _writer.WriteStartElement("ns:Stock")

            _writer.WriteStartElement("ns:ProductCategory")
            _writer.WriteString(_category)
            _writer.WriteEndElement()

            _writer.WriteStartElement("ns:ProductCode")
            _writer.WriteString(Trim(_code))
            _writer.WriteEndElement()

            _writer.WriteStartElement("ns:ProductDescription")
            _writer.WriteString(Trim(_descr))
            _writer.WriteEndElement()

            ' Numero de Codigo
            If Len(Trim(_ean)) = 0 Then
                ' When a row has no EAN, the product code is used as ProductNumberCode.
                _ean = _code
            End If
            _writer.WriteStartElement("ns:ProductNumberCode")
            _writer.WriteString(Trim(_ean))
            _writer.WriteEndElement()

            _writer.WriteStartElement("ns:ClosingStockQuantity")
            _writer.WriteString(Trim(mQuant))
            _writer.WriteEndElement()

            ' An empty unit defaults to "UN", the same default xInventory uses for unknown
            ' products.
            If Len(Trim(_unit)) = 0 Then _unit = "UN"
            _writer.WriteStartElement("ns:UnitOfMeasure")
            _writer.WriteString(Trim(_unit))
            _writer.WriteEndElement()

            ' This closes the ns:Stock element opened for this row.
            _writer.WriteEndElement()   ' Document
            Apollo.ApolloAPI.sx_Skip(1)
        End While

        ' After the temp area is closed, the root StockFile element is closed, and the document is
        ' ended and flushed.
        Apollo.ApolloAPI.sx_Close()
        ' Close XML
        _writer.WriteEndElement()

        ' End Ficheiro
        _writer.WriteEndDocument()
        _writer.Flush()
        Finally
        _writer.Close()
        End Try

        ' This message shows only if mStop is set after the last check inside the loop.
        If mStop = True Then
            MsgBox("Extracção interrompida pelo Operador", MsgBoxStyle.Information, _title)
        End If

        ' The cancel button is hidden again once the export has finished.
        btnCancel.Visible = False

    End Function

End Class
