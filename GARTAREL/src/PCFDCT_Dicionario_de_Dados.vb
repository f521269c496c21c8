' Keeps a data dictionary for the pcf*.dbf tables in mPath1. Grid1 lists each table with its
' description, and Grid2 lists the fields of one table with their descriptions, types and sizes.
' Descriptions are stored in the fPCFDCT table under order PCFDCT1: type-1 rows describe tables
' and type-2 rows describe fields, and each is found by the type letter, the padded table name and
' the padded field name. Choosing a table rebuilds struct.dbf and then Grid2. The save handlers
' write grid edits back, and the print handlers fill a temporary DBF for CRPrint.
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFDCT_Dicionario_de_Dados
    ''' <summary>
    ''' Table name, without extension, whose structure Grid2 shows; it builds the type-2 seek keys
    ''' and the report titles.
    ''' </summary>
    Private mNomeFicheiro As String
    Private Sub PCFDCT_Dicionario_de_Dados_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NicePanel1.FooterText = Trim(mPath1)

        xLoadFiles()

        Grid1.Focus()
        Grid1.Row = 1

        Grid1.ContextMenuStrip = ContextMenuStrip2

        ' PCF999 is shown first. sx_CopyStructureExtended writes its structure into struct.dbf as
        ' one row per field with FIELD_NAME, FIELD_TYPE, FIELD_LEN and FIELD_DEC, which xLoadGrid2
        ' then reads.
        mNomeFicheiro = "PCF999"
        mFicheiro = mPath1 & mNomeFicheiro
        XUSE(mFicheiro, "SHARE")
        sx_CopyStructureExtended("struct.dbf")
        sx_CloseAll()

        If mSmallScreen Then
            Me.WindowState = FormWindowState.Maximized
        End If

        xLoadGrid2()
    End Sub

    ''' <summary>
    ''' Needs struct.dbf to already describe mNomeFicheiro, so callers regenerate it first. Each row
    ''' is tab-separated: an empty column 0, a running number, the field name, the description, the
    ''' type, the length and the decimals, which is the column layout miSaveStru reads back.
    ''' </summary>
    Public Function xLoadGrid2()
        Me.Cursor = Cursors.WaitCursor

        ' Keeps only the header row; the grid stays disabled with hidden scroll bars while rows
        ' are added, and both are restored after the loop.
        Grid2.Rows.Count = 1
        Grid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid2.ScrollBars = ScrollBars.None
        Grid2.Enabled = False

        Dim lInd, lArea, lCurrT, lFicheiro, lFic2, lFld, lDesc
        Dim lLine As String

        lLine = ""

        lArea = sx_Use("struct.dbf", "struct", lInd, SDEFOX)

        Dim lFicheirosDicionario As Object
        lFicheirosDicionario = XUSE(fPCFDCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFDCT1"))

        ' Both tables stay open; sx_Select chooses which area the following sx_ calls act on, so
        ' the loop switches between them.
        sx_Select(lArea)
        sx_GoTop()
        lCurrT = 0
        Do While sx_Eof() = 0
            lFld = Trim(sx_GetString("FIELD_NAME"))
            lCurrT += 1

            lLine = vbTab
            lLine &= lCurrT & vbTab
            lLine &= lFld & vbTab

            ' Obter Descricao do Campo
            sx_Select(lFicheirosDicionario)
            ' The key is "2", the table name padded or cut to 8, and the field name padded or cut
            ' to 10. For example, PCF999 and CODIGO give "2PCF999  CODIGO    ", which is 19
            ' characters.
            sx_Seek("2" & Mid(mNomeFicheiro & Space(8), 1, 8) & Mid(lFld + Space(10), 1, 10))
            ' A failed seek leaves the dictionary at end of file, so a field without a type-2 row
            ' gets an empty description.
            If sx_Eof() = FALSE Then
                lDesc = sx_GetString("D_NOME")
            Else
                lDesc = ""
            End If

            ' Voltar à estrutura do ficheiro
            sx_Select(lArea)

            lLine &= lDesc & vbTab

            lLine &= sx_GetString("FIELD_TYPE") & vbTab
            lLine &= sx_GetString("FIELD_LEN") & vbTab
            lLine &= sx_GetString("FIELD_DEC") & vbTab

            Grid2.AddItem(lLine)
            sx_Skip(1)
        Loop

        ' Closes both struct.dbf and the dictionary.
        sx_CloseAll()

        Grid2.ScrollBars = ScrollBars.Both
        Grid2.Enabled = True
        Grid2.Refresh()

        NicePanel2.HeaderText = "Estrutura do Ficheiro " & mNomeFicheiro

        Me.Focus()
        Grid2.Focus()
        Me.Cursor = Cursors.Default
    End Function

    Private Sub miLoadFiles_Click(sender As Object, e As EventArgs)
        xLoadFiles()
    End Sub

    ''' <summary>
    ''' For each Grid1 row, finds or creates the table's type-1 row and copies the grid description
    ''' into D_NOME. It commits only when the stored text was blank and the new one is not, or when
    ''' the two differ.
    ''' </summary>
    Private Sub miSaveFiles_Click(sender As Object, e As EventArgs)
        XUSE(fPCFDCT, "RW")
        sx_SetOrder(sx_TagArea("PCFDCT1"))
        Dim lReg
        Dim lFile As String, lFileName As String

        For lReg = 1 To Grid1.Rows.Count - 1
            lFile = Grid1.GetData(lReg, 1)
            lFileName = Grid1.GetData(lReg, 2)

            ' Garantir existência de Tabela
            sx_Seek("1" & (Mid(lFile, 1, 8)) & Space(10))
            If sx_Eof() = True Then
                ' A blank appended row has an empty D_NOME, so it always takes the
                ' blank-description branch below.
                sx_AppendBlank()
                sx_PutString("D_TYPE", "1")
                sx_PutString("D_FILE", lFile)
            End If

            Dim lDescrDBF As String
            lDescrDBF = Trim(sx_GetString("D_NOME"))
            If lDescrDBF = "" Then
                If Len(Trim(lFileName)) > 0 Then
                    sx_PutString("D_NOME", lFileName)
                    sx_Commit()
                End If
            Else
                If lDescrDBF <> lFileName Then
                    sx_PutString("D_NOME", lFileName)
                    sx_Commit()
                End If
            End If
        Next
        sx_Close()

        MsgBox("Actualizou Data Dictionary", MsgBoxStyle.Information)
    End Sub

    Private Sub miPrintFiles_Click(sender As Object, e As EventArgs)

        ' Deleting first lets sx_CreateNew rebuild the temporary report source each run; its last
        ' argument matches the two fields created next.
        Dim lFileName As String = mTempFolder & "F0000DT1.DBF"

        System.IO.File.Delete(lFileName)
        Dim lArea = sx_CreateNew(lFileName, "Tmp", SDEFOX, 2)
        sx_CreateField("FICHEIRO", "C", 10, 0)
        sx_CreateField("DESCR", "C", 50, 0)
        sx_CreateExec()
        sx_Close()

        Dim lFicheirosDicionario As Object
        lFicheirosDicionario = XUSE(fPCFDCT, "RW")
        sx_SetOrder(sx_TagArea("PCFDCT1"))


        Dim lFormato = sx_Use(lFileName, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(lFicheirosDicionario)
        sx_GoTop()
        ' Starts at the top of the PCFDCT1 order and stops at end of file or at the first row that
        ' is not type 1, so only type-1 rows ahead of any other type are copied.
        Do While sx_GetString("D_TYPE") = "1" And sx_Eof() = 0
            Dim lFile = sx_GetString("D_FILE")
            Dim lNome = sx_GetString("D_NOME")

            xTranslate(lNome)

            ' Rows whose description is "?" after xTranslate are not copied.
            If Trim(lNome) <> "?" Then
                sx_Select(lFormato)
                sx_AppendBlank()
                sx_PutString("FICHEIRO", lFile)
                sx_PutString("DESCR", lNome)
                sx_Commit()

                ' Reselecting inside the If is enough, because a skipped row leaves the dictionary
                ' selected for sx_Skip.
                sx_Select(lFicheirosDicionario)
            End If

            sx_Skip(1)
        Loop

        sx_CloseAll()


        ' Imprimir em Reports
        mReport = mPath8 & "CR_PCFDCTA.rpt"
        ' CRPrint reads the report, filter, sub-report, sequence flag and title from these shared
        ' globals, so they must be set before ShowDialog.
        If File.Exists(mReport) Then
            mFilter = ""
            mSubRep = ""
            mChangeSeq = FALSE
            mRepName = "Lista de Ficheiros do Lasernet 2000"

            Dim QR As New CRPrint
            QR.ShowDialog()
            QR.Dispose()
        Else
            MsgBox("O mapa " & mReport & " ainda não está definido", MsgBoxStyle.Critical)
        End If

    End Sub

    ''' <summary>
    ''' Writes Grid2 back as type-2 rows for mNomeFicheiro and appends rows for fields not yet in
    ''' the dictionary. Number, type, width and decimals are always overwritten from the grid, while
    ''' D_NOME is written only under the conditions below.
    ''' </summary>
    Private Sub miSaveStru_Click(sender As Object, e As EventArgs) Handles miSaveStru.Click
        XUSE(fPCFDCT, "RW")
        sx_SetOrder(sx_TagArea("PCFDCT1"))
        Dim lReg, lNum, lFld, lDesc, lType, lWid, lDec
        Dim lOldFld
        For lReg = 1 To Grid2.Rows.Count - 1
            lNum = Grid2.GetData(lReg, 1)
            lFld = Grid2.GetData(lReg, 2)
            lDesc = Grid2.GetData(lReg, 3)
            lType = Grid2.GetData(lReg, 4)
            lWid = Grid2.GetData(lReg, 5)
            lDec = Grid2.GetData(lReg, 6)

            ' Same 19-character field key as in xLoadGrid2.
            sx_Seek("2" & Mid(mNomeFicheiro & Space(8), 1, 8) & Mid(lFld + Space(10), 1, 10))
            If sx_Eof() = True Then
                sx_AppendBlank()
                sx_PutString("D_TYPE", "2")
                sx_PutString("D_FILE", mNomeFicheiro)
                sx_PutString("D_FLD_NAM", lFld)
            End If

            sx_PutString("D_FLD_NUM", lNum)
            sx_PutString("D_FLD_TIP", lType)
            sx_PutDouble("D_FLD_WID", lWid)
            sx_PutDouble("D_FLD_DEC", lDec)
            If Trim(sx_GetString("D_NOME")) = "" Then
                If Len(Trim(CStr(lFld))) > 0 Then
                    sx_PutString("D_NOME", lDesc)
                    sx_Commit()
                End If
            Else
                If lOldFld <> lFld Then
                    sx_PutString("D_NOME", lDesc)
                    sx_Commit()
                End If
            End If
        Next
        sx_Close()

        MsgBox("Actualizou Estrutura do " & mNomeFicheiro, MsgBoxStyle.Information)
    End Sub

    Private Sub miPrintStru_Click(sender As Object, e As EventArgs) Handles miPrintStru.Click
        ' Imprimir Dicionário de Campos
        Dim lFileName As String = mTempFolder & "F0000DT2.DBF"

        System.IO.File.Delete(lFileName)
        ' Seven fields follow, matching the last argument.
        Dim lArea = sx_CreateNew(lFileName, "Tmp", SDEFOX, 7)
        sx_CreateField("FICHEIRO", "C", 10, 0)
        sx_CreateField("NUM", "N", 4, 0)
        sx_CreateField("CAMPO", "C", 10, 0)
        sx_CreateField("DESCR", "C", 50, 0)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("COMP", "N", 3, 0)
        sx_CreateField("DEC", "N", 2, 0)
        sx_CreateExec()
        sx_Close()

        Dim lFicheirosDicionario As Object
        lFicheirosDicionario = XUSE(fPCFDCT, "RW")
        sx_SetOrder(sx_TagArea("PCFDCT1"))


        Dim lFormato = sx_Use(lFileName, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(lFicheirosDicionario)
        sx_GoTop()
        ' Seeks with only the first 9 key characters, "2" plus the padded table name, to reach
        ' that table's first field row. The loop then runs while rows stay type 2 for the same
        ' table.
        sx_Seek("2" & Mid(mNomeFicheiro & Space(8), 1, 8))
        Do While sx_GetString("D_TYPE") = "2" And Trim(sx_GetString("D_FILE")) = Trim(mNomeFicheiro) And sx_Eof() = 0
            Dim lNum = sx_GetString("D_FLD_NUM")
            Dim lNome = sx_GetString("D_FLD_NAM")
            Dim lDesc = sx_GetString("D_NOME")
            Dim lType = sx_GetString("D_FLD_TIP")
            Dim lWid = sx_GetDouble("D_FLD_WID")
            Dim lDec = sx_GetDouble("D_FLD_DEC")

            sx_Select(lFormato)
            sx_AppendBlank()
            sx_PutString("FICHEIRO", mNomeFicheiro)
            sx_PutString("NUM", lNum)
            sx_PutString("CAMPO", lNome)
            sx_PutString("DESCR", lDesc)
            sx_PutString("TIPO", lType)
            sx_PutDouble("COMP", lWid)
            sx_PutDouble("DEC", lDec)
            sx_Commit()

            sx_Select(lFicheirosDicionario)
            sx_Skip(1)
        Loop

        sx_CloseAll()


        ' Imprimir em Reports
        mReport = mPath8 & "CR_PCFDCTB.rpt"
        If File.Exists(mReport) Then
            mFilter = ""
            mSubRep = ""
            mChangeSeq = TRUE

            mRepName = "Estrutura do Ficheiro " & mNomeFicheiro

            Dim QR As New CRPrint
            QR.ShowDialog()
            QR.Dispose()
        Else
            MsgBox("O mapa " & mReport & " ainda não está definido", MsgBoxStyle.Critical)
        End If

    End Sub

    ''' <summary>
    ''' Row 0 is the header. A data row with a table name regenerates struct.dbf from that table,
    ''' then refreshes Grid2.
    ''' </summary>
    Private Sub Grid1_SelChange(sender As Object, e As EventArgs) Handles Grid1.SelChange

        If Grid1.Row > 0 Then
            Dim lFicheiro = Trim(Grid1.GetData(Grid1.Row, 1))
            If Trim(lFicheiro) <> "" Then
                mFicheiro = mPath1 & lFicheiro
                XUSE(mFicheiro, "SHARE")
                sx_CopyStructureExtended("struct.dbf")
                sx_CloseAll()

                mNomeFicheiro = lFicheiro
                xLoadGrid2()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills Grid1 with the pcf*.dbf tables in mPath1 and the type-1 description of each, or "?"
    ''' when the dictionary has none.
    ''' </summary>
    Public Function xLoadFiles()

        ' These nine tables are deleted before the folder is read, so they never appear in the
        ' list.
        File.Delete(mPath1 & "PCFBIL.DBF")
        File.Delete(mPath1 & "PCFDEN.DBF")
        File.Delete(mPath1 & "PCFCAR.DBF")
        File.Delete(mPath1 & "PCFCOS.DBF")
        File.Delete(mPath1 & "PCFDRC.DBF")
        File.Delete(mPath1 & "PCFIVA.DBF")
        File.Delete(mPath1 & "PCFOPP.DBF")
        File.Delete(mPath1 & "PCFWEK.DBF")
        File.Delete(mPath1 & "PCFPSE.DBF")

        Dim lInfo As FileInfo
        Dim lDir As DirectoryInfo
        lDir = New DirectoryInfo(mPath1)

        Dim lFiles As FileInfo() = lDir.GetFiles("pcf*.dbf")
        Me.Cursor = Cursors.WaitCursor

        Grid1.Rows.Count = 1
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ScrollBars = ScrollBars.None
        Grid1.Enabled = False

        Dim lInd, lArea, lFile, lFileName
        Dim lFormTab As String, lLine As String

        Dim lFicheirosDicionario As Object
        lFicheirosDicionario = XUSE(fPCFDCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFDCT1"))


        For Each lInfo In lFiles
            lFile = lInfo.Name.ToUpper.Replace(".DBF", "")
            ' Only names of 6 or 7 characters after removing .DBF are listed; PCF999 qualifies,
            ' while a 3- or 8-character name does not.
            If Len(Trim(lFile)) > 5 And Len(Trim(lFile)) < 8 Then
                If Not File.Exists(mPath1 & lInfo.Name.ToUpper) Then
                    MsgBox("Ficheiro " & mPath1 & lInfo.Name.ToUpper & " não existe!")
                End If
                lLine = vbTab
                lLine &= lFile & vbTab

                ' The type-1 key is "1", the name padded to 8, then ten spaces in place of a field
                ' name; for PCF999 that is "1PCF999  " followed by ten blanks.
                sx_Seek("1" & (Mid(lFile + Space(8), 1, 8)) & Space(10))
                If sx_Eof() = FALSE Then
                    lFormTab = Trim(sx_GetString("D_NOME"))
                Else
                    lFormTab = "?"
                End If

                lLine &= lFormTab

                Grid1.AddItem(lLine)
            End If
        Next

        sx_Close()

        Grid1.ScrollBars = ScrollBars.Both
        Grid1.Enabled = True
        Grid1.Refresh()

        Me.Focus()
        Grid1.Focus()
        Me.Cursor = Cursors.Default

    End Function

    ''' <summary>
    ''' Disposing the form closes it.
    ''' </summary>
    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
