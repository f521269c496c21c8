' Copies customers, cash-sale buyers that have a tax number, and suppliers into two work tables
' opened for exclusive use. For each one it writes an "I" record holding the code, tax number,
' name, address, city and postcode. It also writes a "T" record that pairs the same code with
' today's date and a constant account value. Customers are read first, then one catch-all customer
' is added, then invoices inside the form's date range are scanned; after every table is closed,
' the supplier table and both work tables are reopened for the last pass. All three loops poll
' lCancel between records and share the progress bar and Grid2's redraw flag, and a second routine
' lays out Grid1's thirteen columns.
Imports C1.C1Excel

Imports C1.Win.C1FlexGrid

Imports C1.Win.C1Pdf

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.UltraWinStatusBar

Imports Apollo.ApolloAPI

Imports WELNORIA.Dranovik1
Imports WELNORIA.Dranovik2
Imports WELNORIA.Dranovik4

Partial Public Class PCFXPC_Transferencia_Contabilidade
    Inherits System.Windows.Forms.Form

    'Ficheiros

    'Variáveis

    Public Function xExtraiDados3()

        ' Grid2 is cut to row 0 and made read-only with row selection; Redraw stays off until an
        ' exit path, whether cancelled or finished, turns it back on.
        With Grid2
            .Rows.Count = 1
            .AllowEditing = False
            .SelectionMode = SelectionModeEnum.Row
            .FocusRect = FocusRectEnum.None
            .HighLight = HighLightEnum.Never
            .ShowCursor = False
            .Redraw = False
        End With

        lExtract.Visible = True : UltraProgressBar1.Visible = True : lExtract.Refresh()

        Dim FileClientes As Integer
        FileClientes = XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        Dim tRecs
        ' tRecs is counted while the customer table is current, so it sizes the progress bar for
        ' the customer loop only.
        tRecs = sx_RecCount()

        Dim FileFornecedores As Integer
        FileFornecedores = XUSE(Dranovik1.fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))

        'Ficheiro de Transferencia
        Dim fProgress As Integer
        Dim fExcel As Integer

        fProgress = sx_Use(w_fileI, "TempI", OPEN_EXCLUSIVE, SDEFOX)
        fExcel = sx_Use(w_fileT, "TempT", OPEN_EXCLUSIVE, SDEFOX)

        '>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>> CLIENTES
        Dim tProg
        Dim Linha As Long


        sx_Select(FileClientes)
        tProg = 0

        Dim dCli As String

        Dim mClient_VAT_Nr As String
        Dim mClient_Address1 As String
        Dim mClient_Address2 As String
        Dim mClient_Postal As String
        Dim mClient_Postal_Nm As String
        Dim mCountry As String
        Dim mCity As String
        Dim sPos As Integer

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        ' The bar moves in steps of 50 records: with 1,230 customers Maximum is 24.6, which is
        ' rounded when assigned, and Value reaches 24 at the 1,200th record.
        UltraProgressBar1.Maximum = tRecs / 50

        sx_GoTop()
        While sx_Eof() = 0
            ' DoEvents lets pending UI events run, so a handler elsewhere can set lCancel before
            ' it is tested just below.
            System.Windows.Forms.Application.DoEvents()

            ' On cancel every open table is closed and the UI is restored. The function then exits
            ' without setting a return value, so the caller gets Nothing instead of True.
            If lCancel Then
                sx_CloseAll()
                Grid2.Redraw = True
                UltraProgressBar1.Visible = False
                lExtract.Visible = False
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            'Barra de Progressão
            tProg = tProg + 1
            If tProg Mod 50 = 0 Then
                UltraProgressBar1.Value = tProg / 50
                UltraProgressBar1.Refresh()
            End If

            mCliCode = sx_GetString("C_CLIENT")
            mCliName = sx_GetString("C_NAME")
            Dim mContab As String
            mContab = sx_GetString("C_CONTAB")
            ' An empty accounting code falls back to the trimmed customer code.
            mContab = IIf(Trim(mContab) = "", Trim(mCliCode), Trim(mContab))

            mClient_VAT_Nr = sx_GetString("C_SIN")
            mClient_Address1 = sx_GetString("C_ADDR_1")
            mClient_Address2 = sx_GetString("C_ADDR_2")
            mCity = sx_GetString("C_CITY")
            mClient_Postal = sx_GetString("C_POSTAL")
            mClient_Postal_Nm = sx_GetString("C_PTL_NM")
            mCountry = sx_GetString("C_COUNTRY")

            ' Left-pads with zeros and keeps the last nine characters: "123" becomes "00000000123"
            ' (11 characters), sPos is 3, and Mid from 3 for 9 gives "000000123". A longer code
            ' loses its leading characters.
            mContab = "00000000" & mContab
            sPos = Len(Trim(mContab)) - 8
            mContab = Mid(mContab, sPos, 9)

            ' The name is split over I_NOME and I_NOM1 in 30-character pieces, so anything past 60
            ' characters is dropped and a short name leaves I_NOM1 empty; I_PAIS and I_FOTO get
            ' only spaces.
            sx_Select(fProgress)
            sx_AppendBlank()
            xPreencheSeparadores()
            sx_PutString("I_NREG", "I")
            sx_PutString("I_CODI", Mid(mContab, 1, 9))
            sx_PutString("I_CONT", Mid(mClient_VAT_Nr, 1, 16))
            sx_PutString("I_NOME", Mid(mCliName, 1, 30))
            sx_PutString("I_NOM1", Mid(mCliName, 31, 30))
            sx_PutString("I_MORA", Mid(mClient_Address1, 1, 30))
            sx_PutString("I_LOCA", Mid(mCity, 1, 30))
            sx_PutString("I_PAIS", Space(4))
            sx_PutString("I_POST", Mid(mClient_Postal, 1, 8))
            sx_PutString("I_FOTO", Space(32))
            sx_Commit()

            ' The matching T record reuses the same nine-character code and stamps today's date;
            ' every customer gets T_CLI 2111, while suppliers later get T_FOR 2211.
            sx_Select(fExcel)
            sx_AppendBlank()
            xPreencheSeparadores()
            sx_PutString("T_NREG", "T")
            sx_PutString("T_CODI", Mid(mContab, 1, 9))
            sx_PutString("T_DATE", DTOS(Today.ToShortDateString))
            sx_PutString("T_CLI", "2111")
            sx_Commit()

            ' The customer area must be reselected before sx_Skip, because the skip moves
            ' whichever area is current.
            sx_Select(FileClientes)
            sx_Skip(1)
        End While

        ' After all customers, one fixed entry with code 099999999 and no tax number is appended
        ' once, together with its T record.
        sx_Select(fProgress)
        sx_AppendBlank()
        xPreencheSeparadores()
        sx_PutString("I_NREG", "I")
        sx_PutString("I_CODI", "099999999")
        sx_PutString("I_CONT", "")
        sx_PutString("I_NOME", "CLIENTE DE VENDAS A DINHEIRO")
        sx_PutString("I_NOM1", "(SEM NUMERO DE CONTRIBUINTE)")
        sx_PutString("I_MORA", "")
        sx_PutString("I_LOCA", "")
        sx_PutString("I_PAIS", Space(4))
        sx_PutString("I_POST", "")
        sx_PutString("I_FOTO", "")
        sx_Commit()

        sx_Select(fExcel)
        sx_AppendBlank()
        xPreencheSeparadores()
        sx_PutString("T_NREG", "T")
        sx_PutString("T_CODI", "099999999")
        sx_PutString("T_DATE", DTOS(Today.ToShortDateString))
        sx_PutString("T_CLI", "2111")
        sx_Commit()

        sx_Select(FileFornecedores)

        '>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>> FACTURAS DE CLIENTES
        Dim sFromDate As String : sFromDate = Format$(sDateFrom.Value, "yyyyMMdd")

        Dim dFac As String
        Dim dInvDt As Date

        ' With soft seek on, a start date that has no exact key leaves the pointer on the next key
        ' after it, or at EOF if none follows. The seek key is the start date as yyyyMMdd.
        sx_SetSoftSeek(-1)
        sx_Seek(sFromDate)

        If sx_Eof() = 0 Then
            dFac = sx_GetString("F_INV_DT")
            ' A blank first character means no date is stored, so xNodate is used to give the
            ' comparison below a value.
            If Mid(dFac, 1, 1) = Space(1) Then
                dInvDt = xNodate
            Else
                dInvDt = xx_GetDateString("F_INV_DT")
            End If
            ' A record dated after sDateTo ends the scan, because GoBottom then Skip(1) forces
            ' EOF. Records after it in index order are never read, even if their dates fall inside
            ' the range.
            If dInvDt > CDate(sDateTo.Value) Then
                sx_GoBottom() : sx_Skip(1)
            End If
        End If

        Dim dSIN As String
        Dim dDoc As String


        While sx_Eof() = 0
            System.Windows.Forms.Application.DoEvents()

            If lCancel Then
                sx_CloseAll()
                Grid2.Redraw = True
                UltraProgressBar1.Visible = False
                lExtract.Visible = False
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            dDoc = sx_GetString("F_CLIENT")
            dSIN = sx_GetString("F_SIN")

            ' Only invoices for the generic customer 99999999 whose trimmed tax number has exactly
            ' nine characters produce records. Nothing is checked against rows already written, so
            ' a buyer on three invoices in the range is written three times.
            If (dDoc = "99999999") AndAlso (Len(Trim(dSIN)) = 9) Then

                mCliName = sx_GetString("F_NAME")
                mClient_Address1 = sx_GetString("F_ADDR_1")
                mCity = sx_GetString("F_CITY")
                mClient_Postal = sx_GetString("F_POSTAL")

                sx_Select(fProgress)
                sx_AppendBlank()
                xPreencheSeparadores()
                sx_PutString("I_NREG", "I")
                ' For these buyers the tax number is both the entity code and the link code.
                sx_PutString("I_CODI", Mid(dSIN, 1, 9))
                sx_PutString("I_CONT", Mid(dSIN, 1, 16))
                sx_PutString("I_NOME", Mid(mCliName, 1, 30))
                sx_PutString("I_NOM1", Mid(mCliName, 31, 30))
                sx_PutString("I_MORA", Mid(mClient_Address1, 1, 30))
                sx_PutString("I_LOCA", Mid(mCity, 1, 30))
                sx_PutString("I_PAIS", Space(4))
                sx_PutString("I_POST", Mid(mClient_Postal, 1, 8))
                sx_PutString("I_FOTO", Space(32))
                sx_Commit()

                sx_Select(fExcel)
                sx_AppendBlank()
                xPreencheSeparadores()
                sx_PutString("T_NREG", "T")
                sx_PutString("T_CODI", Mid(dSIN, 1, 16))
                sx_PutString("T_DATE", DTOS(Today.ToShortDateString))
                sx_PutString("T_CLI", "2111")
                sx_Commit()

            End If

            ' The end-of-range test is repeated after every skip, so the loop stops at the first
            ' record past sDateTo.
            sx_Select(FileFornecedores)
            sx_Skip(1)

            If sx_Eof() = 0 Then
                dFac = sx_GetString("F_INV_DT")
                If Mid(dFac, 1, 1) = Space(1) Then
                    dInvDt = xNodate
                Else
                    dInvDt = xx_GetDateString("F_INV_DT")
                End If
                If dInvDt > CDate(sDateTo.Value) Then
                    sx_GoBottom() : sx_Skip(1)
                End If
            End If

        End While

        ' CloseAll releases the customer, invoice and both work tables. That is why both work
        ' tables are reopened below before supplier records can be appended.
        sx_CloseAll()

        '>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>> FORNECEDORE
        Dim FileFornecedor As Integer
        FileFornecedor = XUSE(Dranovik1.fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        ' tRecs is recounted on the supplier table so the bar restarts against the supplier total.
        tRecs = sx_RecCount()


        fProgress = sx_Use(w_fileI, "TempI", OPEN_EXCLUSIVE, SDEFOX)
        fExcel = sx_Use(w_fileT, "TempT", OPEN_EXCLUSIVE, SDEFOX)

        Dim sStreet1 As String
        Dim sStreet2 As String
        Dim sCity As String
        Dim sPostal As String
        Dim sPtlNm As String
        Dim Contab As String
        Dim dCountry As String


        sx_Select(FileFornecedor)
        tProg = 0

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        UltraProgressBar1.Maximum = tRecs / 50

        sx_GoTop()
        While sx_Eof() = 0
            System.Windows.Forms.Application.DoEvents()

            If lCancel Then
                sx_CloseAll()
                Grid2.Redraw = True
                UltraProgressBar1.Visible = False
                lExtract.Visible = False
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            'Barra de Progressão
            tProg = tProg + 1
            If tProg Mod 50 = 0 Then
                UltraProgressBar1.Value = tProg / 50
                UltraProgressBar1.Refresh()
            End If

            mForCode = sx_GetString("F_SUPPLIER")
            mForName = sx_GetString("F_NAME")

            Contab = sx_GetString("F_CONTAB")
            dCountry = sx_GetString("F_COUNTRY") : dCountry = "PT"

            Contab = IIf(Trim(Contab) = "", Trim(mForCode), Trim(Contab))
            dSIN = sx_GetString("F_SIN")
            sStreet1 = sx_GetString("F_ADDR_1")
            sStreet2 = sx_GetString("F_ADDR_2")
            sCity = sx_GetString("F_CITY")
            sPostal = sx_GetString("F_POSTAL")
            sPtlNm = sx_GetString("F_PTL_NM")

            ' This is the same padding as for customers: "4501" becomes "000004501".
            Contab = "00000000" & Contab
            sPos = Len(Trim(Contab)) - 8
            Contab = Mid(Contab, sPos, 9)

            sx_Select(fProgress)
            sx_AppendBlank()
            xPreencheSeparadores()
            sx_PutString("I_NREG", "I")
            sx_PutString("I_CODI", Mid(Contab, 1, 9))
            sx_PutString("I_CONT", Mid(dSIN, 1, 16))
            sx_PutString("I_NOME", Mid(mForName, 1, 30))
            sx_PutString("I_NOM1", Mid(mForName, 31, 30))
            sx_PutString("I_MORA", Mid(sStreet1, 1, 30))
            sx_PutString("I_LOCA", Mid(sCity, 1, 30))
            sx_PutString("I_PAIS", Space(4))
            sx_PutString("I_POST", Mid(sPostal, 1, 8))
            sx_PutString("I_FOTO", Space(32))
            sx_Commit()

            ' Supplier T records fill T_FOR instead of T_CLI.
            sx_Select(fExcel)
            sx_AppendBlank()
            xPreencheSeparadores()
            sx_PutString("T_NREG", "T")
            sx_PutString("T_CODI", Mid(Contab, 1, 9))
            sx_PutString("T_DATE", DTOS(Today.ToShortDateString))
            sx_PutString("T_FOR", "2211")
            sx_Commit()

            sx_Select(FileFornecedor)
            sx_Skip(1)
        End While

        sx_CloseAll()

        ' The bar is pushed to Maximum because Value only moves every 50 records and would
        ' otherwise stop short of the end.
        Grid2.Redraw = True
        UltraProgressBar1.Value = UltraProgressBar1.Maximum : UltraProgressBar1.Refresh()
        UltraProgressBar1.Visible = False

        lExtract.Visible = False

        ' Only a run that reaches this point returns True.
        Return True
    End Function
    ''' <summary>
    ''' Rebuilds Grid1 with captions, widths and alignments on columns 1 to 13, leaving column 0
    ''' untitled, and returns no value.
    ''' </summary>
    Function xDefineGrid1_Base()

            Grid1.Cols.Count = 1
            Grid1.Cols.Add(13)

            Grid1.Cols(1).Caption = "Data" : Grid1.Cols(2).Caption = "Diário" : Grid1.Cols(3).Caption = "Docº Intº"
            Grid1.Cols(4).Caption = "Linha" : Grid1.Cols(5).Caption = "Conta"
            Grid1.Cols(6).Caption = "Ent/C.Custo"
            Grid1.Cols(7).Caption = "Moe" : Grid1.Cols(8).Caption = "Arr" : Grid1.Cols(9).Caption = "Mod"
            Grid1.Cols(10).Caption = "+/-" : Grid1.Cols(11).Caption = "Valor" : Grid1.Cols(12).Caption = "D/C"
            Grid1.Cols(13).Caption = "Descr"

            Grid1.Cols(1).Width = 80 : Grid1.Cols(2).Width = 40 : Grid1.Cols(3).Width = 80
            Grid1.Cols(4).Width = 40 : Grid1.Cols(5).Width = 80 : Grid1.Cols(6).Width = 80
            Grid1.Cols(7).Width = 40 : Grid1.Cols(8).Width = 40 : Grid1.Cols(9).Width = 40
            Grid1.Cols(10).Width = 30 : Grid1.Cols(11).Width = 80 : Grid1.Cols(12).Width = 30
            Grid1.Cols(13).Width = 80

            Grid1.Cols(1).TextAlign = TextAlignEnum.CenterCenter : Grid1.Cols(2).TextAlign = TextAlignEnum.CenterCenter
            Grid1.Cols(3).TextAlign = TextAlignEnum.LeftCenter : Grid1.Cols(4).TextAlign = TextAlignEnum.LeftCenter
            Grid1.Cols(5).TextAlign = TextAlignEnum.LeftCenter : Grid1.Cols(6).TextAlign = TextAlignEnum.RightCenter
            Grid1.Cols(7).TextAlign = TextAlignEnum.CenterCenter : Grid1.Cols(8).TextAlign = TextAlignEnum.CenterCenter : Grid1.Cols(9).TextAlign = TextAlignEnum.CenterCenter
            Grid1.Cols(10).TextAlign = TextAlignEnum.CenterCenter : Grid1.Cols(11).TextAlign = TextAlignEnum.RightCenter : Grid1.Cols(12).TextAlign = TextAlignEnum.CenterCenter
            Grid1.Cols(13).TextAlign = TextAlignEnum.LeftCenter

            ' Setting Rows.Count to 1 drops any data rows left from an earlier fill and keeps only
            ' row 0, which shows the captions.
            Grid1.Rows.Count = 1
    End Function

End Class
