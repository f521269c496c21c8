' Handles the discount fields, temporary quote files and client lookup of a quick-quote form. A
' discount change fills blank fields, folds the four discounts into one global percentage, picks
' the VAT rate by date and passes everything to xCalcItem, whose mLiq and mUnitAfterDiscount fill
' the total boxes. Temporary quotes are .DBF files in mTempFolder whose names start with OT:
' w_file1 holds the current one's path without extension, mOTNum its name, and xLoadTempLista
' lists the others in sFile. Client lookups open NORVALIA shared, seek by code or by name and
' close it before reopening it to refill the client list.
Imports System.Drawing.Text
Imports Apollo.ApolloAPI
Imports Word = Microsoft.Office.Interop.Word

Partial Public Class PCFPRO_SpeedQuote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs for any of the four discount boxes.
    ''' </summary>
    Private Sub sDesct1_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sDesct1.Change, sDesct2.Change, sDesct3.Change, sDesct4.Change
        ' Blank quantity becomes 1 and other blanks 0, so the CDbl conversions below always get a
        ' number.
        If sQuant.Text = "" Then
            sQuant.Text = 1
        End If
        If sUnit.Text = "" Then
            sUnit.Text = 0
        End If
        If sDesct1.Text = "" Then
            sDesct1.Text = 0
        End If
        If sDesct2.Text = "" Then
            sDesct2.Text = 0
        End If
        If sDesct3.Text = "" Then
            sDesct3.Text = 0
        End If
        If sDesct4.Text = "" Then
            sDesct4.Text = 0
        End If
        ' Currency and exchange rate are reset here on every change, before xCalcItem reads mMoeda
        ' and mCambio.
        mMoeda = "EUR"
        mCambio = 1
        ' A discount above 100 leaves the sub before anything is recalculated, so the totals and
        ' the global discount keep their previous values.
        If CDbl(sDesct1.Text) > 100 Or CDbl(sDesct2.Text) > 100 Or CDbl(sDesct3.Text) > 100 Or CDbl(sDesct4.Text) > 100 Then
            MsgBox("Valor máximo do desconto é 100%", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        sDesctGlob.Text = 0
        Dim mTotDescAux
        ' Discounts compound on what remains rather than adding up. The nesting means a later
        ' discount only counts when every earlier one is non-zero. Example with 10 and 5:
        ' 100*90/100 = 90, then 90*95/100 = 85.5, so the global discount is 100-85.5 = 14.5.
        mTotDescAux = 100
        If CDbl(sDesct1.Text) <> 0 Then
            mTotDescAux = (mTotDescAux * (100 - CDbl(sDesct1.Text))) / 100
            If CDbl(sDesct2.Text) <> 0 Then
                mTotDescAux = (mTotDescAux * (100 - CDbl(sDesct2.Text))) / 100
                If CDbl(sDesct3.Text) <> 0 Then
                    mTotDescAux = (mTotDescAux * (100 - CDbl(sDesct3.Text))) / 100
                    If CDbl(sDesct4.Text) <> 0 Then
                        mTotDescAux = (mTotDescAux * (100 - CDbl(sDesct4.Text))) / 100
                    End If
                End If
            End If
        End If
        ' Multiplying and dividing by 100 leaves the value unchanged, and only the remainder is
        ' rounded to two decimals.
        sDesctGlob.Text = CDbl(100 - Round(CDbl(mTotDescAux * 100 / 100), 2))
        ' VAT is 23 after the mIva7Changed date and 21 up to it.
        If Today > mIva7Changed Then
            mTaxaIva = 23
        Else
            mTaxaIva = 21
        End If

        ' Quantity, price and discounts are passed as the box texts. The lines below then read
        ' mLiq and mUnitAfterDiscount.
        Call xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, mTaxaIva, mMoeda, mCambio)

        sComDesc.Text = Format(mLiq, "###,##0.00")
        ' The discount amount is taken from the two formatted strings parsed back, so it works on
        ' values already rounded to two decimals.
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        ' Profit is net value minus unit cost times quantity, because the multiplication binds
        ' before the subtraction.
        sLucro.Text = Format(CDbl(sComDesc.Text) - CDbl(sCusto.Text) * CDbl(sQuant.Text), "###,##0.00")

        If mDec = 5 Then          ' DECIMAIS POR DEFEITO
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        End If


        xCalcDescontos()                  ' calcular valor dos descontos

    End Sub

    ''' <summary>
    ''' Zeroes all discounts and repeats the recalculation. It skips the blank-field defaults and
    ''' the currency reset, so mMoeda and mCambio keep their last values.
    ''' </summary>
    Private Sub btnLimpaDesc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpaDesc.Click

        sDesct1.Text = 0
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0

        sDesctGlob.Text = 0
        If Today > mIva7Changed Then
            mTaxaIva = 23
        Else
            mTaxaIva = 21
        End If

        Call xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, mTaxaIva, mMoeda, mCambio)

        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text = Format(CDbl(sComDesc.Text) - CDbl(sCusto.Text) * CDbl(sQuant.Text), "###,##0.00")

        If mDec = 5 Then          ' DECIMAIS POR DEFEITO
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        End If

        xCalcDescontos()                  ' calcular valor dos descontos

    End Sub

    ''' <summary>
    ''' Saving needs data in grid cell (1,1). It copies the current quote file under a new name.
    ''' </summary>
    Private Sub miSaveTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSaveTemp.Click
        Dim a1 As String
        If Grid5.Rows.Count > 1 AndAlso Grid5.GetData(1, 1) <> Nothing Then
            If MsgBox("Este Orçamento Temporário tem o nome " & mOTNum & vbCrLf & vbCrLf & "Quer mudar o nome?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If Trim(a1) = "" Then
                    a1 = "OT_"
                End If
                ' The name is upper-cased, must start with OT and may not hold spaces or dots.
                ' Cancelling the box returns an empty string, which fails the OT test.
                a1 = InputBox("Nome do Orçamento", mSystemName, a1)
                a1 = a1.ToUpper
                If Mid(a1, 1, 2) <> "OT" Then
                    MsgBox("Nome do Orçamento tem de começar por OT", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                If InStr(Trim(a1), " ") > 0 Then
                    MsgBox("Nome do Orçamento não pode conter espaços, nem pontos, nem caracteres especiais", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                If InStr(Trim(a1), ".") > 0 Then
                    MsgBox("Nome do Orçamento não pode conter espaços, nem pontos, nem caracteres especiais", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                ' The copy overwrites any existing quote of the same name. The list is then
                ' refreshed and mOTSave is set.
                If System.IO.File.Exists(w_file1 & ".DBF") Then
                    System.IO.File.Copy(w_file1 & ".DBF", mTempFolder & Trim(a1) & ".DBF", True)
                    Call xLoadTempLista()
                    mOTSave = True
                Else
                    MsgBox("Este Orçamento temporário foi apagado - não pode fazer Salvar", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            End If
        Else
            MsgBox("Orçamento vazio - não pode salvar", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Fills sFile with every OT*.dbf in mTempFolder except the current quote, and shows at most 15
    ''' rows.
    ''' </summary>
    Public Function xLoadTempLista()
        Dim directoryInfo As System.IO.DirectoryInfo
        directoryInfo = New System.IO.DirectoryInfo(mTempFolder)
        Dim files As System.IO.FileInfo() = directoryInfo.GetFiles("OT*.dbf")
        Dim mNumFile, a1, a2
        Dim I As Integer
        sFile.Clear()
        Dim orderedFiles = files
        For Each file As System.IO.FileInfo In orderedFiles
            ' The name is upper-cased and stripped of its extension so it can be compared with
            ' mOTNum.
            mNumFile = file.Name.ToUpper.Replace(".DBF", "")
            If mNumFile <> mOTNum Then
                sFile.AddRow()
                sFile.ItemText(a2, 0) = mNumFile
                a2 = a2 + 1
            End If
        Next
        ' For example, 20 listed files show 15 rows and 3 files show 3.
        If a2 > 15 Then
            sFile.MaxVisible = 15
        Else
            sFile.MaxVisible = a2
        End If
    End Function
    ''' <summary>
    ''' Loads the quote named in sFile and makes it the current one.
    ''' </summary>
    Private Sub btnLoadTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadTemp.Click
        If Trim(sFile.EditText) <> "" Then
            Dim mFile = Trim(sFile.EditText)

            If System.IO.File.Exists(mTempFolder & mFile & ".DBF") Then
                mOTNum = mFile
                ' The old path is kept so the session's previous file can be deleted after the
                ' switch.
                Dim mOldFile = w_file1
                w_file1 = mTempFolder & mOTNum
                NicePanel6.HeaderText = "Orçamento Temporário " & mOTNum
                NicePanel6.Refresh()
                ' The session's own temporary quote makes way for the loaded one; a quote loaded earlier is kept.
                If Not mOTLoad AndAlso mOldFile <> w_file1 Then
                    System.IO.File.Delete(mOldFile + ".dbf")
                End If
                w_file1 = mTempFolder & mFile ' NÃO TEM EXTENSÃO .DBF
                mFile = ""
                ' mOTLoad is set only after the load, so loading another quote later never deletes
                ' this one.
                Call xShow_Orcam()
                mOTLoad = True
            Else
                MsgBox("O Orçamento Temporário nº " & mFile & " não existe.", MsgBoxStyle.Critical)
            End If
        Else
            MsgBox("Indique primeiro um Orçamento Temporário", MsgBoxStyle.Critical)
        End If
        ' The picker is hidden on every path, including the error messages.
        sFile.Visible = False
        btnLoadTemp.Visible = False
    End Sub
    ''' <summary>
    ''' Only shows the picker. btnLoadTemp does the loading.
    ''' </summary>
    Private Sub miLoadTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLoadTemp.Click
        sFile.Visible = True
        btnLoadTemp.Visible = True
        sFile.Focus()
    End Sub

    ''' <summary>
    ''' Deletes every OT file in mTempFolder except mOTNum.DBF, then refreshes the list.
    ''' </summary>
    Private Sub miDeleteTemps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDeleteTemps.Click
        If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim fiTemp As System.IO.FileInfo
            Dim TempFiles As System.IO.FileInfo()
            Dim TempDirectoryInfo As System.IO.DirectoryInfo

            ' Obter directorio temporario

            TempDirectoryInfo = New System.IO.DirectoryInfo(mTempFolder)

            ' obter todos os temporarios e apagar menos o que está carregado
            TempFiles = TempDirectoryInfo.GetFiles("OT*.*")
            For Each fiTemp In TempFiles
                If mTempFolder & fiTemp.Name <> mTempFolder & mOTNum & ".DBF" Then
                    fiTemp.Delete()
                End If
            Next
            Call xLoadTempLista()
        End If
    End Sub

    Private Sub sCliCode_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sOrcCliCode.ValueChanged

    End Sub
    ''' <summary>
    ''' Enter looks up the typed code and then rebuilds the full client list.
    ''' </summary>
    Private Sub sCliCode_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sOrcCliCode.KeyPress
        Dim A1 As String
        If Asc(e.KeyChar) = Keys.Enter Then
            ' The first 8 characters are used as the key into the NORVALIA1 index.
            A1 = Mid(sOrcCliCode.Value, 1, 8).ToUpper
            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_Seek(A1)
            ' The fields are read right after the seek without checking whether a record matched.
            mOrcCliCode = sx_GetString("C_CLIENT")
            mOrcCliName = sx_GetString("C_NAME")
            ' The table is closed and reopened so the list is read from the top in NORVALIA1
            ' order.
            sx_Close()

            sOrcCliCode.Value = mOrcCliCode
            sOrcCliCode.Items.Clear()
            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            While sx_Eof() = 0
                ' Each item is the code followed directly by the name. That is why the first 8
                ' characters of a chosen item give back the code.
                sOrcCliCode.Items.Add(sx_GetString("C_CLIENT") + sx_GetString("C_NAME"))
                sx_Skip(1)
            End While
            sx_Close()
            sOrcCliCode.Refresh()
            sGen.Focus()
        End If
    End Sub
    ''' <summary>
    ''' When the control has width mWid1, the selection is looked up by code. Otherwise xPosCli
    ''' looks it up by name.
    ''' </summary>
    Private Sub sCliCode_AfterCloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sOrcCliCode.AfterCloseUp
        Dim A1 As String
        A1 = Mid(sOrcCliCode.Value, 1, 8).ToUpper

        If Trim(A1) <> "" Then
            If sOrcCliCode.Width = mWid1 Then
                XUSE(fNORVALIA, "SHARE")
                sx_SetOrder(sx_TagArea("NORVALIA1"))
                sx_Seek(A1)
                mOrcCliCode = sx_GetString("C_CLIENT")
                mOrcCliName = sx_GetString("C_NAME")
                sx_Close()
                sOrcCliCode.Value = mOrcCliCode
                sOrcCliCode.Refresh()
                sGen.Focus()
            Else
                Call xPosCli()
                sGen.Focus()
            End If
        End If

        ' The list is rebuilt even when nothing was selected.
        sOrcCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            sOrcCliCode.Items.Add(sx_GetString("C_CLIENT") + sx_GetString("C_NAME"))
            sx_Skip(1)
        End While
        sx_Close()

    End Sub

    ''' <summary>
    ''' Puts the client control back at mLef, mTop1 and width mWid1, then looks the client up by the
    ''' first 35 characters of the value through NORVALIA2.
    ''' </summary>
    Function xPosCli()

        CliControl.Location = New Point(mLef, mTop1)
        sOrcCliCode.Width = mWid1

        Dim xx1 = Mid(sOrcCliCode.Value, 1, 35)
        If Trim(xx1) <> "" Then
            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            ' The NORVALIA2 key is padded to exactly 35 characters so the seek compares fixed-width
            ' names.
            sx_Seek(Mid(xx1 & Space(35), 1, 35))
            ' When no record is found, code and name become 8 and 40 spaces, the same as for a
            ' blank entry.
            If sx_Eof() = 0 Then
                mOrcCliCode = sx_GetString("C_CLIENT")
                mOrcCliName = sx_GetString("C_NAME")
                sx_Close()
            Else
                sx_Close()
                mOrcCliCode = Space(8)
                mOrcCliName = Space(40)
            End If
        Else
            mOrcCliCode = Space(8)
            mOrcCliName = Space(40)
        End If

        ' Text and Value are both set to the code, so the box shows the code and not the name that
        ' was searched.
        sOrcCliCode.Text = mOrcCliCode
        sOrcCliCode.Value = mOrcCliCode

        sOrcCliCode.Refresh()

    End Function
End Class
