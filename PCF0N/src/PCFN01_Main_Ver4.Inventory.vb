' Builds a stock list for the year typed in sYearInv and writes it out as an XML stock file.
' xInventory fills the temp table mInvFile with one row per product. The quantity comes either
' from a counted inventory file picked in sSelectInv, or from the product master's opening stock
' plus that product's movements. xLoadInvXMLNotVal then reads mInvFile back row by row and turns
' each row into an ns:Stock element, so it must run after xInventory has filled the table. Both
' functions keep the UI responsive with DoEvents and stop early on the shared flags lCancel or
' mStop.
Imports System.IO
Imports System.Xml
Imports Apollo.ApolloAPI

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the temp table mInvFile with one row per product that has positive stock. The stock
    ''' comes either from the chosen counted inventory file or from P_STK_INI plus the year's
    ''' movements. Sets mResult to "1" when it finishes and "0" when input is rejected or cancelled.
    ''' </summary>
    Function xInventory()
        ' These hold the work-area handles returned when each table is opened; sx_Select switches
        ' the current area between them, and every sx_ call acts on whichever area is current.
        Dim li_file, li_tag, li_area, li_stockArea, li_anuarioArea As Object

        ' Lets the form repaint and handle pending clicks before the long scan starts.
        Application.DoEvents()

        ' Cleared so that a cancel left over from an earlier run does not stop this one.
        lCancel = False

        Dim llenght

        ' llenght is how many leading characters of a product code are compared with the exclusion
        ' list. With "AB12,CD34" the first comma is at position 5, so llenght is 4. With a single
        ' entry it is the trimmed length, and an empty box gives 0.
        If InStr(sExclude.Text, ",") > 0 Then
            llenght = InStr(sExclude.Text, ",") - 1
        Else
            llenght = Len(Trim(sExclude.Text))
            ' The five-character limit is checked only when the list has no comma; with commas,
            ' the length of the first entry is used unchecked.
            If llenght > 5 Then
                MsgBox("Comprimento máximo da Família é 5", vbExclamation)
                mResult = "0"
                Exit Function
            End If
        End If

        Dim lExclude, lname, lname2, li_stockpath As String
        Dim ldocdate As Object
        Dim lproduct As String
        Dim ldesc As String
        Dim lean As String

        Dim ldate1 As Date
        Dim lunit As String
        Dim lstock As Double
        Dim lquant As Double
        Dim lpmc As Double
        Dim ldocquant As Double
        Dim lunityval, lmovval, lstockqt, lstockval As Double
        Dim lstockdiv As Object

        ' A product is excluded when the first llenght characters of its code appear anywhere in
        ' this text (InStr). With "AB,CD" and llenght 2, code "CD10" has prefix "CD" and is
        ' excluded.
        lExclude = Trim(sExclude.Text)

        ' Last day of the chosen year, the upper limit for movements counted in the movement-based
        ' branch.
        ldate1 = "31/12/" & sYearInv.Text

        If RBInventario.Checked AndAlso Len(Trim(sSelectInv.Text)) = 0 Then
            MsgBox("Por favor, seleccione um Inventário", vbExclamation)
            mResult = "0"
            Exit Function
        End If

        If RBInventario.Checked = True Then

            ' Indexes 0 to 11 pick PCFINV and PCFINVB through PCFINVL, each with a .CDX index file
            ' of the same name. Any other index is rejected before a file is opened.
            If sSelectInv.SelectedIndex = 0 Then
                fPCFINV = mPath1 & "PCFINV"
                li_stockpath = mPath1 & "PCFINV.CDX"

            ElseIf sSelectInv.SelectedIndex = 1 Then
                fPCFINV = mPath1 & "PCFINVB"
                li_stockpath = mPath1 & "PCFINVB.CDX"

            ElseIf sSelectInv.SelectedIndex = 2 Then
                fPCFINV = mPath1 & "PCFINVC"
                li_stockpath = mPath1 & "PCFINVC.CDX"

            ElseIf sSelectInv.SelectedIndex = 3 Then
                fPCFINV = mPath1 & "PCFINVD"
                li_stockpath = mPath1 & "PCFINVD.CDX"

            ElseIf sSelectInv.SelectedIndex = 4 Then
                fPCFINV = mPath1 & "PCFINVE"
                li_stockpath = mPath1 & "PCFINVE.CDX"

            ElseIf sSelectInv.SelectedIndex = 5 Then
                fPCFINV = mPath1 & "PCFINVF"
                li_stockpath = mPath1 & "PCFINVF.CDX"

            ElseIf sSelectInv.SelectedIndex = 6 Then
                fPCFINV = mPath1 & "PCFINVG"
                li_stockpath = mPath1 & "PCFINVG.CDX"

            ElseIf sSelectInv.SelectedIndex = 7 Then
                fPCFINV = mPath1 & "PCFINVH"
                li_stockpath = mPath1 & "PCFINVH.CDX"

            ElseIf sSelectInv.SelectedIndex = 8 Then
                fPCFINV = mPath1 & "PCFINVI"
                li_stockpath = mPath1 & "PCFINVI.CDX"

            ElseIf sSelectInv.SelectedIndex = 9 Then
                fPCFINV = mPath1 & "PCFINVJ"
                li_stockpath = mPath1 & "PCFINVJ.CDX"

            ElseIf sSelectInv.SelectedIndex = 10 Then
                fPCFINV = mPath1 & "PCFINVK"
                li_stockpath = mPath1 & "PCFINVK.CDX"

            ElseIf sSelectInv.SelectedIndex = 11 Then
                fPCFINV = mPath1 & "PCFINVL"
                li_stockpath = mPath1 & "PCFINVL.CDX"

            Else
                MsgBox("Erro: Ficheiro de Inventário Inválido: " & fPCFINV, vbCritical)
                mResult = "0"
                Exit Function

            End If


            ' This first open builds the four index tags in the .CDX and checks for an empty file.
            ' The file is closed either way and opened again below, with PCFINV1 as the active
            ' order.
            li_file = xSAFT_USE(fPCFINV, "EXCLUSIVE")

            li_tag = sx_IndexTag(li_stockpath, "PCFINV1", "I_PRODUCT", 0, 0, "")
            li_tag = sx_IndexTag(li_stockpath, "PCFINV2", "I_LOC+I_PRODUCT", 0, 0, "")
            li_tag = sx_IndexTag(li_stockpath, "PCFINV3", "I_NAME", 0, 0, "")
            li_tag = sx_IndexTag(li_stockpath, "PCFINV4", "I_MATRIC+I_SEQ", 0, 0, "")

            If sx_RecCount() = 0 Then
                sx_Close()
                MsgBox("Ficheiro de Inventário está vazio", vbExclamation)
                mResult = "0"
                Exit Function
            Else
                sx_Close()
            End If

            li_file = xSAFT_USE(fPCFINV, "EXCLUSIVE")
            ' PCFINV1 orders by I_PRODUCT, which keeps all counted lines of a product next to each
            ' other; the summing loop below depends on that.
            sx_SetOrder(sx_TagArea("PCFINV1"))
            li_area = xSAFT_USE(fPCFPRO, "SHARE")
            ' The sx_Seek below passes a product code, so the product master is read through this
            ' order.
            sx_SetOrder(sx_TagArea("PCFPRO1"))

            ' Output rows for this branch are appended to the temp table opened here.
            li_stockArea = sx_Use(mInvFile, "Temp", OPEN_EXCLUSIVE, SDEFOX)

            sx_Select(li_file)
            sx_GoTop()
            While sx_Eof() = 0

                Application.DoEvents()

                ' When cancelled, this branch does not leave the loop: it keeps skipping records
                ' unprocessed until the end, then closes everything and sets mResult to "0".
                If lCancel = False Then

                    lproduct = Trim(sx_GetString("I_PRODUCT"))

                    ' Rows with a blank product code are skipped. If the end is reached here, the
                    ' sum stays 0, so nothing is written for the blank tail.
                    While Len(Trim(lproduct)) = 0 And sx_Eof() = 0
                        sx_Skip(1)
                        lproduct = Trim(sx_GetString("I_PRODUCT"))
                    End While

                    Label34.Text = lproduct
                    Label34.Refresh()

                    ldesc = sx_GetString("I_NAME")
                    lstock = 0

                    ' Code prefix used for the exclusion test, cut to llenght characters.
                    lname2 = Mid(Trim(sx_GetString("I_PRODUCT")), 1, llenght)

                    'Apuramento de Quantidades Inventário
                    'Code 29/05/2020
                    While Trim(sx_GetString("I_PRODUCT")) = lproduct And sx_Eof() = 0
                        ' Only consecutive rows with the same I_PRODUCT are summed; the PCFINV1
                        ' order keeps a product's lines together, so they merge into one total.
                        lstock = lstock + sx_GetDouble("I_QUANT")
                        sx_Skip(1)
                    End While
                    ' The summing loop stops on the first row of the next product. Stepping back
                    ' one keeps that row from being passed over by the sx_Skip(1) at the bottom.
                    ' For rows A, A, B: both A rows are summed, the cursor is left on B, moves
                    ' back to the second A, and the outer skip lands on B again.
                    sx_Skip(-1)

                    lname = "s"
                    If lExclude <> "" Then
                        If InStr(lExclude, lname2) > 0 Then
                            lname = "n"
                        End If
                    End If

                    If lname = "s" Then
                        sx_Select(li_area)

                        sx_Seek(lproduct)

                        ' A product that is not in the master is still written with its counted
                        ' stock, using an empty EAN, unit "UN" and cost 0.
                        If sx_Found = True Then

                            lean = sx_GetString("P_BARRAS")

                            lunit = sx_GetString("P_UN")

                            lpmc = sx_GetDouble("P_EPMC")

                        Else

                            lean = ""

                            lunit = "UN"

                            lpmc = 0

                        End If

                        ' Only positive totals produce a row; zero and negative sums are dropped.
                        If lstock <= 0 Then
                        Else

                            sx_Select(li_stockArea)
                            sx_AppendBlank()
                            ' The new blank record is locked before its fields are filled.
                            sx_Rlock(sx_RecNo)
                            sx_PutString("CAT", "M")
                            sx_PutString("CODE", lproduct)
                            sx_PutString("DESCR", ldesc)
                            sx_PutString("EAN", lean)
                            sx_PutDouble("QUANT", lstock)
                            sx_PutString("UNIT", lunit)
                            sx_PutDouble("PMC", lpmc)

                        End If

                    End If

                End If

                ' The loop body switched to the product and temp areas, so the inventory area must
                ' be current again before skipping.
                sx_Select(li_file)
                sx_Skip(1)

            End While

        Else

            ' In this branch the product master drives the loop. Movements are looked up per
            ' product through the PCFMOV3 order.
            li_area = xSAFT_USE(fPCFPRO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPRO1"))

            li_anuarioArea = xSAFT_USE(fPCFMOV, "SHARE")
            sx_SetOrder(sx_TagArea("PCFMOV3"))

            li_file = sx_Use(mInvFile, "Temp", OPEN_EXCLUSIVE, SDEFOX)

            sx_Select(li_area)  ' 02/07/2007 alterei área mestre, para a geração do ficheiro de inventário ser mais rápido 
            sx_GoTop()

            While sx_Eof() = 0

                Application.DoEvents()

                ' Cancelling here leaves the loop at once, and the function still closes all areas
                ' and sets mResult to "0".
                If lCancel = True Then
                    Exit While
                End If

                ' Stock starts at the opening stock P_STK_INI and is then adjusted by the
                ' qualifying movements below.
                lproduct = Trim(sx_GetString("P_PRODUCT"))
                lpmc = sx_GetDouble("P_EPMC")
                lean = sx_GetString("P_MO")     ' Gravo o código de barras na variável de mão de obra
                lean = sx_GetString("P_BARRAS")
                ldesc = sx_GetString("P_NAME")
                lstock = sx_GetDouble("P_STK_INI")

                lstockval = sx_GetDouble("P_STK_VAL") / lstockdiv / lstock

                lname2 = Mid(sx_GetString("P_PRODUCT"), 1, llenght)

                lunit = sx_GetString("P_UN")

                Label34.Text = lproduct
                Label34.Refresh()

                lname = "s"

                If lExclude <> "" Then
                    If InStr(lExclude, lname2) > 0 Then
                        lname = "n"
                    End If
                End If

                'Change Code 29/05/2020
                If lname = "s" Then
                    sx_Select(li_anuarioArea)
                    sx_Seek(lproduct)

                    ' After the seek, rows are read while A_PRODUCT still matches; the loop ends
                    ' at the first other product or at end of file.
                    While Trim(sx_GetString("A_PRODUCT")) = lproduct And sx_Eof() = 0
                        ' A movement counts only when A_STOCK_TP is "S" and its date is after
                        ' ldocdate and no later than 31 December of the chosen year.
                        If (sx_GetString("A_STOCK_TP") = "S") And (CDate(Lasernet4.xx_GetDateString("A_DATE")) > ldocdate) And _
                           (CDate(Lasernet4.xx_GetDateString("A_DATE")) <= ldate1) And True = True Then

                            mLiq = 0

                            ldocquant = sx_GetDouble("A_QUANT")
                            sx_GetDouble("A_UNIT")
                            sx_GetDouble("A_DESCT")
                            sx_GetDouble("A_DESCT2")
                            sx_GetDouble("A_DESCT3")
                            sx_GetDouble("A_DESCT4")
                            sx_GetDouble("A_IVA_TP")
                            sx_GetDouble("A_IVA")
                            sx_GetInteger("A_ROUND")
                            sx_GetDouble("A_CUSTOS")
                            sx_GetString("A_MOEDA")
                            sx_GetDouble("A_CAMBIO")

                            ' Documents of type "C" reverse the sign of the quantity.
                            If sx_GetString("A_DOC_TP") = "C" Then
                                lquant = sx_GetDouble("A_QUANT") * -1
                            Else
                                lquant = sx_GetDouble("A_QUANT")
                            End If

                            ' A_TYPE "0" or "1" adds lquant and any other type subtracts it. Type
                            ' "0" with doc "C" and quantity 5 lowers stock by 5. Type "2" with doc
                            ' "C" and quantity 5 raises it by 5, because subtracting -5 adds 5.
                            If sx_GetString("A_TYPE") = "0" Or sx_GetString("A_TYPE") = "1" Then

                                'Calculo o Custo Médio
                                If sx_GetString("A_DOC_TP") <> "C" Then
                                    ' Weighted average cost: (stock × current value + unit price ×
                                    ' quantity) / (stock + quantity). For example, 10 units at 2
                                    ' plus 5 at 3.5 gives (20 + 17.5) / 15 = 2.5. The value is
                                    ' updated only when the combined quantity is positive.
                                    lunityval = lstock * lstockval
                                    lmovval = mUnitAfterDiscount * ldocquant

                                    lstockqt = lstock + ldocquant
                                    If lstockqt > 0 Then
                                        lstockval = (lunityval + lmovval) / lstockqt
                                    End If

                                End If

                                lstock = lstock + lquant
                            Else
                                lstock = lstock - lquant
                            End If

                        End If
                        sx_Skip(1)

                    End While
                    'Fim Code

                    If lstock <= 0 Then
                    Else
                        sx_Select(li_file)
                        sx_AppendBlank()
                        sx_Rlock(sx_RecNo)
                        sx_PutString("CAT", "M")
                        sx_PutString("CODE", lproduct)
                        sx_PutString("DESCR", ldesc)
                        sx_PutString("EAN", lean)
                        sx_PutDouble("QUANT", lstock)
                        sx_PutString("UNIT", lunit)
                        sx_PutDouble("PMC", lpmc)
                    End If

                End If

                ' The master area must be current again before the skip, because the movement and
                ' temp areas were selected inside the loop.
                sx_Select(li_area)
                sx_Skip(1)

            End While

        End If

        ' Reached by both branches, including after a cancel, so every opened area is closed.
        sx_CloseAll()

        Label3.Text = "Completo"
        Label3.Refresh()

        mResult = If(lCancel, "0", "1")

    End Function

    ''' <summary>
    ''' Writes each row of the mInvFile temp table as an ns:Stock element in an indented UTF-8 XML
    ''' file at the path in sInvFileName. If a file already exists there, the user is asked first
    ''' before it is replaced.
    ''' </summary>
    Function xLoadInvXMLNotVal()
        Dim e, li_file As Object
        Dim lCategory, lDescription, lean, lCode, lUnit As String
        Dim lstock As Object

        btnCancel.Visible = True

        Dim XmlPath As String
        XmlPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments)

        Dim lfilepath As String

        lfilepath = Trim(sInvFileName.Text)

        ' Points the shared field mSchemaFile at an .xsd file in the user's Documents folder.
        mSchemaFile = XmlPath & "\Stock_1_2.xsd"

        ' Answering No leaves the existing file untouched. Answering Yes deletes it before the
        ' writer creates a new one at the same path.
        If File.Exists(lfilepath) = True Then
            If MsgBox("Ficheiro já existe. Escreve por cima?", vbYesNo, mSystem) = MsgBoxResult.No Then
                pBar1.Visible = False
                Exit Function
            End If

            File.Delete(lfilepath)
        End If

        Dim writer As New XmlTextWriter(lfilepath, System.Text.Encoding.UTF8)
        writer.Formatting = Formatting.Indented
        writer.Indentation = 4

        ' Passing True writes standalone="yes" in the XML declaration.
        writer.WriteStartDocument(True)

        writer.WriteStartElement("ns:StockFile")

        writer.WriteStartAttribute("xmlns:doc")
        e = "urn:schemas-basda-org:schema-extensions:documentation"
        writer.WriteValue(e)
        writer.WriteEndAttribute()

        writer.WriteStartAttribute("xmlns:ns")
        e = "urn:StockFile:PT_1_02"
        writer.WriteValue(e)
        writer.WriteEndAttribute()

        writer.WriteStartAttribute("xmlns:xsi")
        e = "http://www.w3.org/2001/XMLSchema-instance"
        writer.WriteValue(e)
        writer.WriteEndAttribute()

        ' Header block: file version 1_02, the tax number in mUContrib, the fiscal year, and an
        ' end date of Y-12-31 for year Y.
        writer.WriteStartElement("ns:StockHeader")

        writer.WriteStartElement("ns:FileVersion")
        writer.WriteValue("1_02")
        writer.WriteEndElement()

        writer.WriteStartElement("ns:TaxRegistrationNumber")
        writer.WriteValue(mUContrib)
        writer.WriteEndElement()

        writer.WriteStartElement("ns:FiscalYear")
        writer.WriteValue(sYearInv.Text)
        writer.WriteEndElement()

        writer.WriteStartElement("ns:EndDate")
        writer.WriteValue(sYearInv.Text & "-12-31")
        writer.WriteEndElement()

        writer.WriteStartElement("ns:NoStock")
        ' A Boolean value is written as the lowercase text "false".
        writer.WriteValue(False)
        writer.WriteEndElement()

        writer.WriteEndElement()

        ' Cleared so that a stop left over from an earlier run does not end this one.
        mStop = False

        li_file = sx_Use(mInvFile, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        sx_GoTop()
        i = 0
        While sx_Eof() = 0

            ' UI events are handled only on every tenth row, which keeps the cost of DoEvents low
            ' on large tables.
            If i Mod 10 = 0 Then
                Application.DoEvents()
            End If

            i = i + 1

            ' A stop closes all areas, reports through xWriterBox, hides the cancel button and
            ' clears the flag before leaving.
            If mStop = True Then
                sx_CloseAll()
                e = "***** Interrompido pelo Operador"
                xWriterBox(e)
                btnCancel.Visible = False
                mStop = False
                Exit Function
            End If

            lCategory = sx_GetString("CAT")
            lCode = Trim(sx_GetString("CODE"))
            lDescription = Trim(sx_GetString("DESCR"))
            lean = Trim(sx_GetString("EAN"))
            lUnit = Trim(sx_GetString("UNIT"))
            ' The quantity is read as text and written to ClosingStockQuantity in the form the
            ' table returns.
            lstock = Trim(sx_GetString("QUANT"))

            'Start Stock Information
            writer.WriteStartElement("ns:Stock")

            writer.WriteStartElement("ns:ProductCategory")
            writer.WriteString(lCategory)
            writer.WriteEndElement()

            writer.WriteStartElement("ns:ProductCode")
            writer.WriteString(Trim(lCode))
            writer.WriteEndElement()

            writer.WriteStartElement("ns:ProductDescription")
            writer.WriteString(Trim(lDescription))
            writer.WriteEndElement()

            ' An empty EAN falls back to the product code, so ProductNumberCode is never left
            ' blank.
            If Len(Trim(lean)) = 0 Then
                lean = lCode
            End If

            writer.WriteStartElement("ns:ProductNumberCode")
            writer.WriteString(Trim(lean))
            writer.WriteEndElement()

            writer.WriteStartElement("ns:ClosingStockQuantity")
            writer.WriteString(Trim(lstock))
            writer.WriteEndElement()

            ' An empty unit is written as "UN", the same default xInventory uses for products
            ' missing from the master.
            If Len(Trim(lUnit)) = 0 Then
                lUnit = "UN"
            End If

            writer.WriteStartElement("ns:UnitOfMeasure")
            writer.WriteString(Trim(lUnit))
            writer.WriteEndElement()

            'End Stock Item Information
            writer.WriteEndElement()

            sx_Skip(1)

        End While

        ' The temp table is closed once every row has been written, before the document is
        ' finished.
        sx_Close()

        'End Root
        writer.WriteEndElement()

        writer.WriteEndDocument()

        ' Flushing and then closing the writer gets all buffered output onto the file and releases
        ' it.
        writer.Flush()

        writer.Close()

        If mStop Then

            MsgBox("Extracção interrompida pelo Operador", vbInformation, mSystem)

        End If

        ' Hides the cancel button that was shown when the export began.
        btnCancel.Visible = False

    End Function

End Class
