' Builds an inventory listing for printing. On load it fills a family picker and a list of twelve
' inventory names read from the configuration table. On Print it maps the chosen name to one of
' twelve inventory tables, rebuilds a temporary table, fills it and opens the report dialog.
' xCriaTempFile must run before xExtraiDados, because the second opens the file named in the
' w_file field and orders it by the TmpCdx1 tag that the first builds. Rows flow from the
' inventory table through family, product and bonus lookups and price adjustments into the
' temporary table, while shared values such as the chosen file and report path travel through
' Dranovik1.
Imports Apollo.ApolloAPI
Imports Apollo.ApolloERP
Imports System
Imports System.IO
Public Class PCFUTL_Inventario

    ''' <summary>
    ''' Path, without extension, of the temporary table. btnPrint_Click sets it and xExtraiDados
    ''' reads it, so it stays empty until Print is pressed.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' These hold inventory names 1 to 12. They are read in Load and compared again in
    ''' btnPrint_Click to pick the matching table, so their order must stay aligned with the PCFINV
    ''' to PCFINVL suffixes.
    ''' </summary>
    Dim mNm01 As String
    Dim mNm02 As String
    Dim mNm03 As String
    Dim mNm04 As String
    Dim mNm05 As String
    Dim mNm06 As String
    Dim mNm07 As String
    Dim mNm08 As String
    Dim mNm09 As String
    Dim mNm10 As String
    Dim mNm11 As String
    Dim mNm12 As String

    Private Sub PCFUTL_Inventario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'FAMILIAS
        Call XUSE(Dranovik1.fPCFFAM, "SHARE")
        ' Each row gets the code and the name in family-tag order, and i tracks the row index
        ' because AddRow appends at the end.
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFamily.MaxVisible = 8
        sx_GoTop()
        Dim i = 0
        Do While sx_Eof() = 0
            sFamily.AddRow()
            sFamily.set_ItemText(i, 0, sx_GetString("F_CODE"))
            sFamily.set_ItemText(i, 1, sx_GetString("F_NAME"))
            i = i + 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' For this one mContrib value the exclusion box starts prefilled with a fixed list of
        ' family codes.
        If Dranovik1.mContrib = "999999990" Then
            sExclude.Text = "AL,BK,DV,FM,MT,OB,PR,ZZ,EC"
        End If

        'INVENTARIO
        Call XUSE(Dranovik1.fPCFCNF2, "SHARE")
        ' Only the first configuration record is read, and it holds all twelve inventory names.
        sx_GoTop()
        mNm01 = sx_GetString("R_INV01_NM")
        mNm02 = sx_GetString("R_INV02_NM")
        mNm03 = sx_GetString("R_INV03_NM")
        mNm04 = sx_GetString("R_INV04_NM")
        mNm05 = sx_GetString("R_INV05_NM")
        mNm06 = sx_GetString("R_INV06_NM")
        mNm07 = sx_GetString("R_INV07_NM")
        mNm08 = sx_GetString("R_INV08_NM")
        mNm09 = sx_GetString("R_INV09_NM")
        mNm10 = sx_GetString("R_INV10_NM")
        mNm11 = sx_GetString("R_INV11_NM")
        mNm12 = sx_GetString("R_INV12_NM")

        sx_Close()

        Dim mNome(12) As String
        mNome(0) = mNm01
        mNome(1) = mNm02
        mNome(2) = mNm03
        mNome(3) = mNm04
        mNome(4) = mNm05
        mNome(5) = mNm06
        mNome(6) = mNm07
        mNome(7) = mNm08
        mNome(8) = mNm09
        mNome(9) = mNm10
        mNome(10) = mNm11
        mNome(11) = mNm12

        sInventario.MaxVisible = 12
        ' Row vez shows name vez+1, and the first name is preselected.
        For vez As Integer = 0 To 11
            sInventario.AddRow()
            sInventario.set_ItemText(vez, 0, mNome(vez))
        Next
        sInventario.EditText = mNome(0)

        'TIPO DE MAPA
        sMapType.CheckedIndex = 1

        ' This is checked by default, so rows with a zero counted quantity are left out.
        sZeros.Checked = True

        ' In PrintCur mode the inventory is fixed by mInvFiltro ("1" to "12") and the selector and
        ' its label are hidden. Any other mInvFiltro value leaves the first name selected.
        If Dranovik1.mFunction = "PrintCur" Then
            If Dranovik1.mInvFiltro = "1" Then
                sInventario.EditText = mNm01
            ElseIf Dranovik1.mInvFiltro = "2" Then
                sInventario.EditText = mNm02
            ElseIf Dranovik1.mInvFiltro = "3" Then
                sInventario.EditText = mNm03
            ElseIf Dranovik1.mInvFiltro = "4" Then
                sInventario.EditText = mNm04
            ElseIf Dranovik1.mInvFiltro = "5" Then
                sInventario.EditText = mNm05
            ElseIf Dranovik1.mInvFiltro = "6" Then
                sInventario.EditText = mNm06
            ElseIf Dranovik1.mInvFiltro = "7" Then
                sInventario.EditText = mNm07
            ElseIf Dranovik1.mInvFiltro = "8" Then
                sInventario.EditText = mNm08
            ElseIf Dranovik1.mInvFiltro = "9" Then
                sInventario.EditText = mNm09
            ElseIf Dranovik1.mInvFiltro = "10" Then
                sInventario.EditText = mNm10
            ElseIf Dranovik1.mInvFiltro = "11" Then
                sInventario.EditText = mNm11
            ElseIf Dranovik1.mInvFiltro = "12" Then
                sInventario.EditText = mNm12
            End If
            sInventario.Visible = False
            lblInv.Visible = False
        End If

        ' The title, later used as the report name, starts as the selected inventory name.
        sTitulo.Text = sInventario.EditText

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Select Case takes the first matching Case, so if two names are equal after trimming, the
        ' lower-numbered table wins. Text that matches none of them stops the print here.
        Select Case Trim(sInventario.EditText)
            Case Trim(mNm01) : Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINV"
            Case Trim(mNm02) : Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVB"
            Case Trim(mNm03) : Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVC"
            Case Trim(mNm04) : Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVD"
            Case Trim(mNm05) : Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVE"
            Case Trim(mNm06) : Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVF"
            Case Trim(mNm07) : Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVG"
            Case Trim(mNm08) : Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVH"
            Case Trim(mNm09) : Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVI"
            Case Trim(mNm10) : Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVJ"
            Case Trim(mNm11) : Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVK"
            Case Trim(mNm12) : Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVL"
            Case Else
                MsgBox("Por favor escolha Inventário 1 a Inventário 12", MsgBoxStyle.Exclamation)
                Exit Sub
        End Select

        w_file = Dranovik1.mTempFolder & "T0000IV1"

        Call xCriaTempFile(w_file)

        ' xExtraiDados returns False only for an exclusion code that is too long, and then nothing
        ' is printed.
        If Not xExtraiDados() Then
            Exit Sub
        End If

        ' These settings are left on Dranovik1 for the dialog opened below. The sort key FAM
        ' matches the family column of the temporary table.
        Dranovik1.mRepName = Trim(Me.sTitulo.Text)

        Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFINV1.rpt"

        Dranovik1.mSubRep = ""
        Dranovik1.mPrtFilter = ""
        Dranovik1.mChangeSeq = True
        Dranovik1.mSelectedSort = "FAM"

        Me.Cursor = Cursors.Default

        ' This check runs after the data is built, so a missing report leaves the temporary table
        ' filled but unprinted.
        If System.IO.File.Exists(Dranovik1.mReport) = False Then
            MsgBox("O mapa " & Dranovik1.mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim oGeral As CRPrint = New CRPrint
        oGeral = New CRPrint
        oGeral.ShowDialog()
        Me.Dispose()

    End Sub

    Public Function xCriaTempFile(ByRef w_file As String)

        Dim w_fileProd As String

        Dim Result
        Dim nLength As Integer = 11

        ' The old table and index are removed so that sx_CreateNew starts from nothing.
        System.IO.File.Delete(w_file & ".DBF")
        w_fileProd = w_file & ".CDX"
        System.IO.File.Delete(w_fileProd)

        Result = sx_CreateNew(w_file & ".DBF", "Tmp", Dranovik1.SDEFOX, nLength)

        '<APOLLOHELP> Ficheiro de Trabalho </APOLLOHELP> 
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("FAM", "C", 40, 0)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("LOCAL", "C", 20, 0)
        sx_CreateField("STOCK", "N", 12, 2)
        sx_CreateField("QUANT", "N", 12, 2)
        ' With mDec 5 the unit price keeps five decimals, otherwise two, and DEC stores mDec on
        ' every row.
        If Dranovik1.mDec = 5 Then
            sx_CreateField("UNIT", "N", 15, 5)
        Else
            sx_CreateField("UNIT", "N", 15, 2)
        End If
        sx_CreateField("DEC", "N", 3, 0)
        sx_CreateField("DESCT", "N", 6, 2)
        sx_CreateField("DATA", "D", 8, 0)

        sx_CreateExec()

        sx_Close()

        ' The table is reopened exclusively to add the TmpCdx1 tag on PRODUTO, which xExtraiDados
        ' relies on when it sets the order.
        Result = sx_Use(w_file, "Tmp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        Result = sx_IndexTag(w_fileProd, "TmpCdx1", "PRODUTO", 0, 0, "")

        sx_Close()

    End Function

    Public Function xExtraiDados()

        Dim tot, Fam, MyFamily, id, s_fam_name, w_fam_name, w_desc, w_famlen

        Dim w_stock
        Dim w_bonus_stock
        Dim w_selectok

        Dim fTemp, fPRODUTO
        Dim bSelect

        Dim w_dataf
        Dim w_date

        Dim w_prod
        Dim w_dis
        Dim w_ajuste

        ' w_famlen is the length of the first code in the exclusion list: for "AL,BK" the comma is
        ' at 3, so 2 characters are compared. A single code with no comma may have at most 5
        ' characters; "ABCDEF" is rejected and mResult is set to "0".
        If InStr(sExclude.Text, ",") > 0 Then
            w_famlen = InStr(sExclude.Text, ",") - 1
        Else
            w_famlen = Len(Trim(sExclude.Text))
            If w_famlen > 5 Then
                MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation)
                Dranovik1.mResult = "0"
                Return False
            End If
        End If

        ' Each table is opened with its own index order, and the returned handles are passed to
        ' sx_Select to switch work areas inside the loop.
        Fam = XUSE(Dranovik1.fPCFINV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFINV1"))

        fTemp = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        fPRODUTO = XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        Dim pcfbon = XUSE(Dranovik1.fPCFBON, "SHARE")
        sx_SetOrder(sx_TagArea("PCFBON1"))

        s_fam_name = XUSE(Dranovik1.fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))

        sx_Select(Fam)

        tot = 0

        ' The bar moves one step per 50 records, up to 250 steps. At 12,500 records id reaches
        ' 250, so tot goes back to 50 and the bar restarts from 0.
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250

        sx_GoTop()
        Do While sx_Eof() = 0

            tot = tot + 1
            If tot Mod 50 = 0 Then
                id = CInt(tot / 50)
                If id >= UltraProgressBar1.Maximum Then
                    tot = 50
                    id = 0
                End If
                UltraProgressBar1.Value = id
                UltraProgressBar1.Refresh()
            End If

            bSelect = "S"

            Dranovik1.mProduct = sx_GetString("I_PRODUCT")
            ' The family code is the first sClassLen.Text characters of the product, so a length
            ' of 2 on "AB1234" gives "AB". If that code is found in the family file the label
            ' becomes "AB - " plus its name, otherwise it is just "AB".
            MyFamily = Mid(Dranovik1.mProduct, 1, sClassLen.Text)

            sx_Select(s_fam_name)
            sx_Seek(MyFamily)
            If sx_Eof() = 0 Then
                w_fam_name = MyFamily & " - " & sx_GetString("F_NAME")
            Else
                w_fam_name = MyFamily
            End If

            sx_Select(Fam)

            Dranovik1.mQuant = sx_GetDouble("I_QUANT")

            If sZeros.Checked = True And Dranovik1.mQuant = 0 Then
                bSelect = "N"
            End If

            ' This filter keeps only products whose code starts with the typed text.
            If Trim(sFamily.EditText) <> "" Then
                w_selectok = Len(Trim(sFamily.EditText))
                If Trim(Mid(sFamily.EditText, 1, w_selectok)) <> Mid(Dranovik1.mProduct, 1, w_selectok) Then
                    bSelect = "N"
                End If
            End If

            If bSelect = "S" Then
                w_desc = sx_GetString("I_NAME")
                w_prod = sx_GetString("I_TYPE")
                w_dataf = sx_GetString("I_LOC")
                w_dis = sx_GetDouble("I_DESCT")
                w_date = xx_GetDateString("I_DATE")
                Dranovik1.mMoeda = sx_GetString("I_MOEDA")
                ' A blank currency counts as EUR, so only rows with another code are divided by
                ' mEscEcu.
                If Trim(Dranovik1.mMoeda) = "" Then
                    Dranovik1.mMoeda = "EUR"
                End If
                w_stock = sx_GetDouble("I_STOCK")

                If sMapType.CheckedIndex = 1 Then
                    Dranovik1.mUnit = sx_GetDouble("I_UNIT")
                    If Dranovik1.mMoeda <> "EUR" Then
                        Dranovik1.mUnit = Dranovik1.mUnit / Dranovik1.mEscEcu
                    End If
                Else
                    sx_Select(fPRODUTO)
                    sx_Seek(Dranovik1.mProduct)
                    ' A nonzero sx_Eof means the seek failed. The row is still written, with a
                    ' unit of 0 and a marker description.
                    If sx_Eof() Then
                        Dranovik1.mUnit = 0
                        w_desc = "NÃO EXISTE NO FICHEIRO DE PRODUTOS"
                    Else
                        Dranovik1.mUnit = sx_GetDouble("P_EPMC")
                    End If
                End If


                If sBonus.Checked Then
                    w_bonus_stock = 1

                    sx_Select(pcfbon)
                    ' The bonus key is "F" plus the family code padded or cut to 12 characters.
                    ' The loop walks records with that type and code and stops at the first one
                    ' whose B_FROM to B_TO range holds the inventory date, compared as strings.
                    ' B_BONUS 20 gives a factor of 0.8, so a unit of 10 becomes 8. With no match
                    ' the factor stays 1.
                    Dim x = Mid(Mid(Dranovik1.mProduct, 1, sClassLen.Text) & Space(12), 1, 12)
                    sx_Seek("F" + x)

                    Dim continuar = True
                    Do While continuar = True And (sx_GetString("B_TYPE") = "F" And x = sx_GetString("B_CODE")) And sx_Eof() = 0
                        If w_date >= xx_GetDateString("B_FROM") And w_date <= xx_GetDateString("B_TO") Then
                            w_bonus_stock = (100 - sx_GetDouble("B_BONUS")) / 100
                            continuar = False
                        End If
                        sx_Skip(1)
                    Loop

                    If w_bonus_stock <> 1 Then
                        Dranovik1.mUnit = Dranovik1.mUnit * w_bonus_stock
                    End If
                End If

                'Ajustamento
                w_ajuste = Val(sAjusta.Text)
                If w_ajuste <> 0 Then
                    Dranovik1.mUnit = Dranovik1.mUnit * ((100 + w_ajuste) / 100)
                End If

                sx_Select(fTemp)
                sx_AppendBlank()

                sx_PutString("PRODUTO", Dranovik1.mProduct)
                sx_PutString("NOME", w_desc)
                sx_PutString("FAM", w_fam_name)
                sx_PutString("TIPO", w_prod)
                sx_PutString("LOCAL", w_dataf)
                sx_PutDouble("STOCK", w_stock)
                sx_PutDouble("QUANT", Dranovik1.mQuant)
                sx_PutDouble("UNIT", Dranovik1.mUnit)
                sx_PutDouble("DEC", Dranovik1.mDec)
                sx_PutDouble("DESCT", w_dis)
                sx_PutDateString("DATA", w_date)

            End If

            ' The inventory area is reselected so that Skip advances the outer loop and not the
            ' last table used.
            sx_Select(Fam)
            sx_Skip(1)

        Loop

        ' All tables are closed before the exclusion pass reopens the temporary table on its own.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        ' Each row whose first w_famlen product characters appear anywhere in the list text is
        ' marked deleted, and Pack then removes those rows. With "AL,BK", for example, product
        ' "BK12" is dropped.
        If Trim(sExclude.Text) <> "" Then

            Dim sPassa As String
            sPassa = Trim(sExclude.Text)

            fTemp = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
            sx_SetOrder(sx_TagArea("TmpCdx1"))
            sx_SetDeleted(True)

            sx_GoTop()
            Do While sx_Eof() = 0
                MyFamily = Mid(sx_GetString("PRODUTO"), 1, w_famlen)
                If InStr(sPassa, MyFamily) > 0 Then
                    sx_Delete()
                End If
                sx_Skip(1)
            Loop

            sx_Pack()
            sx_Close()
        End If

        ' True is returned even when no rows were selected, so the report can print an empty
        ' table.
        Return True

    End Function

End Class
