' Event handlers of the main form for printing the log, cancelling work, choosing the data folder,
' reloading settings, driving the grid and building the inventory export. Printing shares the
' form-level reader Leitor, which each print or preview recreates from sLog before PrintPage
' consumes it page by page. Folder changes store D_PATH1 in the PCFDIR table under mTempFolder,
' then call xSAFT_SetPath and xGetConfiguration to reload company data. The date controls and
' monthly checkbox rebuild the output file name in My Documents from mUContrib. The inventory
' button runs xInventory, then xCriaCSV, then an XML loader, gated by mResult and cancellable
' through mStop.
Imports System.IO
Imports System.Data.OleDb
Imports Apollo.ApolloAPI
Imports System.Xml
Imports System.Security.Cryptography
Imports C1.Win.C1FlexGrid
Imports C1.C1Excel
Imports System.Runtime.Remoting.Channels
Imports Apollo
Imports System.Reflection.Emit

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

#Region "Imprime / visualiza log"
    ''' <summary>
    ''' Sends the current log text to the printer chosen in the dialog; the pages themselves are
    ''' drawn by PrintDocument1_PrintPage.
    ''' </summary>
    Private Sub ImprimeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles miPrint.Click
        Dim mLines
        mLines = Len(sLog.Text)
        PrintDialog1.Document = PrintDocument1
        Dim xText As String = sLog.Text
        ' Leitor must be rebuilt before each print, because PrintPage keeps reading from where the
        ' previous run stopped; an old reader would already be at the end of its text.
        Leitor = New StringReader(xText)

        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Draws one page of log lines from Leitor with the log box font. A line read past the end is
    ''' Nothing and draws nothing, so the last page ends blank.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As System.Object, Texto As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim LinesVal As Single = 0      'Número de linhas de colunas
        Dim lneVal As Single = 0        'Conta Linhas
        Dim mLineM As Integer = 0       'Linhas por Margem (página)
        Dim LeftMargin As Single = Texto.MarginBounds.Left
        Dim TopMargin As Single = Texto.MarginBounds.Top
        Dim Linha As String = Nothing
        Dim prnFont As System.Drawing.Font = sLog.Font
        Dim prnBrush As New Drawing.SolidBrush(Drawing.Color.Black)

        ' Lines that fit on the page, e.g. a 900-unit margin height with a 15-unit font gives 60
        ' lines.
        LinesVal = Texto.MarginBounds.Height / prnFont.GetHeight(Texto.Graphics)

        Linha = Leitor.ReadLine

        Do While mLineM < LinesVal

            ' Y position of the current line, e.g. top margin 100 and line index 3 at height 15
            ' gives 145.
            lneVal = TopMargin + (mLineM * prnFont.GetHeight(Texto.Graphics))

            Texto.Graphics.DrawString(Linha, prnFont, prnBrush, _
            LeftMargin, lneVal, New StringFormat)

            mLineM += 1
            ' The next line is read only while a slot remains, so no line is taken from Leitor
            ' without being drawn and Peek below sees the first unprinted one.
            If mLineM < LinesVal Then Linha = Leitor.ReadLine

        Loop

        ' Another page is requested while the log text holds lines not yet read; the next page
        ' starts with the first of them.
        If Leitor.Peek() <> -1 Then
            Texto.HasMorePages = True
        Else
            Texto.HasMorePages = False
        End If

        ' Only the brush is disposed; the font is the log box's own font and stays in use there.
        prnBrush.Dispose()

    End Sub

    ''' <summary>
    ''' Shows an on-screen preview of the same pages, resetting Leitor first because the preview
    ''' runs PrintPage just as printing does.
    ''' </summary>
    Private Sub miPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPreview.Click
        Try
            Dim xText As String = sLog.Text
            Leitor = New StringReader(xText)
            Dim PrintPreviewDialog1 As New PrintPreviewDialog
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.Text = "Visualizador da impressão"
            PrintPreviewDialog1.WindowState = FormWindowState.Maximized
            PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
            PrintPreviewDialog1.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Critical, "Erro na visualização da impressão")
        End Try
    End Sub
#End Region

#Region "Cancel Process"
    ''' <summary>
    ''' Only raises the flag; long loops such as xCriaCSV poll mStop between records and call
    ''' DoEvents so this click can run while they work.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        mStop = True
    End Sub
#End Region

#Region "Select Folder"
    ''' <summary>
    ''' Lets the user choose the data folder, stores it as D_PATH1 in the first record of the PCFDIR
    ''' table, then resets paths and reloads the configuration.
    ''' </summary>
    Private Sub sSelect_Click(sender As Object, e As System.EventArgs) Handles sSelect.Click
        Dim fd As New FolderBrowserDialog
        Dim xPath As String

        fd.SelectedPath = mPath1

        If fd.ShowDialog = Windows.Forms.DialogResult.OK Then
            xPath = mTempFolder & "\PCFDIR"
            mPath1 = fd.SelectedPath
            Select Case sx_Use(xPath, "PCFDIR", OPEN_EXCLUSIVE, SDEFOX)
                Case "0"
            End Select
            sx_GoTop()
            ' The raw selection is saved here, before the trailing backslash is added to mPath1
            ' below.
            sx_PutString("D_PATH1", mPath1)
            sx_Commit()
            sx_CloseAll()
            ' Later code concatenates file names straight onto mPath1, so it must end in a
            ' backslash.
            If fd.SelectedPath.Substring(fd.SelectedPath.Length - 1) <> "\" Then
                mPath1 = fd.SelectedPath & "\"
            End If
            xSAFT_SetPath()
            xGetConfiguration()
        End If
    End Sub

#End Region

#Region "Recupera Configuração"

    ''' <summary>
    ''' Fills the settings text boxes and several form-level values from two configuration tables
    ''' opened in shared mode, then sets default file names.
    ''' </summary>
    Public Function xGetConfiguration()
        xSAFT_USE(fPCFCNF, "SHARE")
        Dim mCountry As String = sx_GetString("R_COUNTRY")
        Dim mCompanyName = Trim(sx_GetString("R_COMPANY1")) & Trim(sx_GetString("R_COMPANY2"))
        If Len(Trim(mCompanyName)) > 100 Then
            mCompanyName = Mid(mCompanyName, 1, 100)
        Else
            mCompanyName = Mid(mCompanyName, 1, 100)
        End If
        Dim mSigla = sx_GetString("R_SIGLA")
        mUContrib = Trim(sx_GetString("R_CONTRIB"))
        sCompany1.Text = sx_GetString("R_COMPANY1")
        sCompany2.Text = sx_GetString("R_COMPANY2")
        sSigla.Text = mSigla
        sContrib.Text = mUContrib
        sAddr1.Text = sx_GetString("R_ADDR_1")
        sAddr2.Text = sx_GetString("R_ADDR_2")
        sAddr3.Text = sx_GetString("R_ADDR_3")
        sPhones.Text = sx_GetString("R_PHONES")
        sEmail.Text = sx_GetString("R_EMAIL")
        sFax.Text = sx_GetString("R_FAX")
        sCapital.Text = sx_GetDouble("R_CAPITAL")
        sCapMoe.Text = sx_GetString("R_CAP_MOE")
        sReg1.Text = sx_GetString("R_REG_1")
        sReg2.Text = sx_GetString("R_REG_2")
        ' mTipodeCalculo and mDec are kept in form-level fields rather than text boxes; Val turns
        ' a non-numeric R_DEC into 0.
        mTipodeCalculo = sx_GetString("R_CALC_TP")
        mDec = Val(sx_GetString("R_DEC"))
        ' Each table is closed before the next is opened; the reads in between belong to the table
        ' just opened.
        sx_Close()
        xSAFT_USE(fPCFCNF2, "SHARE")
        sCity.Text = sx_GetString("R_CITY")
        sPostal.Text = sx_GetString("R_POSTAL")
        sWebsite.Text = sx_GetString("R_WEBSITE")
        sSaftId.Text = sx_GetString("R_SAFTID")
        mEcoProd = Trim(sx_GetString("R_ECOPROD"))
        sx_Close()

        'Nome Ficheiro
        Dim myDocumentsFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' Default export name from the contributor number, e.g. "123" gives SAF_123.xml in My
        ' Documents; the date handlers replace it with a dated name.
        mSAFTFile = myDocumentsFolder & "\SAF_" & Trim(mUContrib) & ".xml"
        mSchemaFile = myDocumentsFolder & "\SAFTPT_1.04_01.XSD"

        sFich.Text = mSAFTFile
        sPath.Text = mPath1

    End Function
#End Region

#Region "Limpa visualização"
    Private Sub LimpaVisualizaçãoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LimpaVisualizaçãoToolStripMenuItem.Click
        sLog.Clear()
        sLog.Refresh()
    End Sub
#End Region

#Region "Clicks"
    ''' <summary>
    ''' Shows the log instead of the grid and clears mStop first so a cancel left from an earlier
    ''' run does not end this check at once; Cancel is visible only while xVerificaDados runs.
    ''' </summary>
    Private Sub rbTest_Click(sender As System.Object, e As System.EventArgs)
        sLog.Visible = True
        fg.Visible = False
        mStop = False
        btnCancel.Visible = True
        xVerificaDados()
        btnCancel.Visible = False
    End Sub
#End Region

#Region "Impressão da Grid"
    Private Sub miPrint2_Click(sender As System.Object, e As System.EventArgs) Handles miPrint2.Click
        fg.PrintGrid("Ficheiro SAFT-PT", CType(81, C1.Win.C1FlexGrid.PrintGridFlags))
    End Sub
#End Region

#Region "Expand Grid"
    ''' <summary>
    ''' Expands every node row of fg, asking first when the grid has more than 2000 rows.
    ''' </summary>
    Private Sub miExpandAll_Click(sender As System.Object, e As System.EventArgs) Handles miExpandAll.Click
        Dim i, k
        Dim dResp As MsgBoxResult
        Dim dRows As Double

        dRows = fg.Rows.Count

        If dRows > 2000 Then
            dResp = MsgBox("Existem " & dRows.ToString & " nodes" & vbCrLf & "Operação pode tornar-se lenta. Quer continuar?", MsgBoxStyle.YesNo)
            If dResp = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        Me.Cursor = Cursors.WaitCursor

        ' Rows 1 to Count-1 are visited; row 0 is skipped.
        For i = 1 To dRows - 1
            With fg.Rows(i)
                If .IsNode Then
                    .Node.Collapsed = False
                End If
            End With
        Next

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Collapses every node row, with the same 2000-row confirmation as expanding.
    ''' </summary>
    Private Sub ColapsarTodosToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ColapsarTodosToolStripMenuItem.Click
        Dim i, k
        Dim dResp As MsgBoxResult
        Dim dRows As Double

        dRows = fg.Rows.Count

        If dRows > 2000 Then
            dResp = MsgBox("Existem " & dRows.ToString & " nodes" & vbCrLf & "Operação pode tornar-se lenta. Quer continuar?", MsgBoxStyle.YesNo)
            If dResp = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        Me.Cursor = Cursors.WaitCursor

        For i = 1 To dRows - 1
            With fg.Rows(i)
                If .IsNode Then
                    .Node.Collapsed = True
                End If
            End With
        Next

        Me.Cursor = Cursors.Default
    End Sub
#End Region

#Region "Monthly Process"
    ''' <summary>
    ''' Sets the export period. Unchecked gives 1 January of the year in sAno up to today; checked
    ''' gives the whole previous month, from day 1 of last month to the day before day 1 of this
    ''' month.
    ''' </summary>
    Private Sub cbMensal_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbMensal.CheckedChanged
        Dim dt1 As Date
        Dim dt2 As Date
        If cbMensal.Checked = False Then
            ' Setting sDt1 fires sDt1_TextChanged, which moves sDt2 to the end of that month; sDt2
            ' is then overwritten with today on the next line.
            sDt1.Value = "01/01/" & sAno.Text
            sDt2.Value = Date.Today
        Else
            Dim dFirst As New Date(Today.Year, Today.Month, 1)
            dt1 = dFirst.AddMonths(-1)
            dt2 = dFirst.AddDays(-1)
            sDt1.Value = dt1
            sDt2.Value = dt2
        End If

        Dim myDocumentsFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim mDate
        If cbMensal.Checked Then
            ' Month padded to two digits: 3 + 100 = 103, and Mid from position 2 gives "03", so
            ' the tag reads year then month.
            mDate = sDt1.Value.Year.ToString & Mid((sDt1.Value.Month + 100).ToString, 2, 2)
            mSAFTFile = myDocumentsFolder & "\SAF_" & Trim(mUContrib) & "_" & mDate & ".xml"
        Else
            ' A non-monthly name carries both dates as converted by DTOS.
            mSAFTFile = myDocumentsFolder & "\SAF_" & Trim(mUContrib) & "_" & DTOS(sDt1.Text) & "_" & DTOS(sDt2.Text) & ".xml"
        End If

        sFich.Text = mSAFTFile

    End Sub
#End Region

#Region "Copy Grid Entries to Clipboard"
    ''' <summary>
    ''' Copies the whole log text, not grid entries, to the clipboard.
    ''' </summary>
    Private Sub CopyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        sLog.SelectAll()
        sLog.Copy()
        sLog.HideSelection = True
        MsgBox("Texto copiado para o Clipboard", MsgBoxStyle.Information)
    End Sub
#End Region

#Region "Trava Path"
    ''' <summary>
    ''' When the mouse leaves the path box after an edit, the typed path is saved to PCFDIR and the
    ''' configuration is reloaded, as in folder selection.
    ''' </summary>
    Private Sub sPath_MouseLeave(sender As System.Object, e As System.EventArgs) Handles sPath.MouseLeave
        If Trim(mPath1) <> Trim(sPath.Text) Then
            mPath1 = sPath.Text
            ' The length test keeps Substring from failing on an empty path; unlike sSelect_Click,
            ' the backslash is added before the value is stored.
            If mPath1.Length > 0 AndAlso mPath1.Substring(mPath1.Length - 1) <> "\" Then
                mPath1 = mPath1 & "\"
            End If
            Select Case sx_Use(mTempFolder & "\PCFDIR", "PCFDIR", OPEN_EXCLUSIVE, SDEFOX)
                Case "0"
            End Select
            sx_GoTop()
            sx_PutString("D_PATH1", mPath1)
            sx_Commit()
            sx_CloseAll()
            xSAFT_SetPath()
            xGetConfiguration()
        End If
    End Sub
#End Region

#Region "Trava Montly Process"
    ''' <summary>
    ''' Whenever the start date changes, the end date jumps to the end of its month and the file
    ''' name is rebuilt.
    ''' </summary>
    Private Sub sDt1_TextChanged(sender As System.Object, e As System.EventArgs) Handles sDt1.TextChanged
        Dim myDocumentsFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim mDate
        Dim mDateFn

        'Alocação automatica do último dia do mês

        Dim mlastday = (Date.DaysInMonth(sDt1.Value.Year, sDt1.Value.Month) - 1)
        ' Adds days-in-month minus one to the start: from day 1 of a 30-day month, adding 29 gives
        ' day 30. A start after day 1 lands the end in the following month.
        sDt2.Value = DateAdd(DateInterval.Day, CDbl(mlastday), sDt1.Value).ToString
        sDt2.Refresh()

        If cbMensal.Checked Then
            mDate = sDt1.Value.Year.ToString & Mid((sDt1.Value.Month + 100).ToString, 2, 2)
            mSAFTFile = myDocumentsFolder & "\SAF_" & Trim(mUContrib) & "_" & mDate & ".xml"
        Else
            mSAFTFile = myDocumentsFolder & "\SAF_" & Trim(mUContrib) & "_" & DTOS(sDt1.Text) & "_" & DTOS(sDt2.Text) & ".xml"
        End If

        ' The name is built after sDt2 has been updated, so a period name carries the new end
        ' date.
        sFich.Text = mSAFTFile
    End Sub
#End Region

#Region "Generate Inventory"
    ''' <summary>
    ''' Builds the inventory export: ensures the schema file exists, creates the work table,
    ''' extracts data, writes the CSV and then the valued or unvalued XML.
    ''' </summary>
    Private Sub btnGeraInv_Click(sender As System.Object, e As System.EventArgs) Handles btnGeraInv.Click
        Dim mPasta As String
        Dim hora As String
        Dim i As Integer
        Dim mDateFn As String
        Dim mSAFTCSVfile As String
        Dim mFirstWord As String
        Dim mQuery As String
        Dim mOneString As String
        Dim mZeros As String
        Dim mVendedor As String
        Dim mErrDes As String
        Dim mErrLev As String
        Dim mOutStr As String

        Dim mStockNotValorFile As String
        Dim mStockValorFile As String

        'CRIA XSDs nas Pastas Permanentes
        mPasta = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        mSchemaFile = mPasta & "\Stock_1_2.xsd"
        ' The schema is copied from under Program Files only when My Documents lacks it; an
        ' existing copy is kept.
        If Not File.Exists(mSchemaFile) Then
            mPrgFolder = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
            File.Copy(mPrgFolder & "\Beldavel\LaserWin\Stock_1_2.xsd", mSchemaFile, True)
        End If

        ' On success both buttons stay in this state; they are restored only when the run does not
        ' finish with mResult "1".
        btnGeraInv.Enabled = False
        btnCancelInv.Enabled = True

        ' Creates the work table named by mInvFile, which xCriaCSV later reads record by record.
        xCriaInvFile(mInvFile)

        Label34.Text = ""
        ' mResult starts at "0"; only a value of "1" left by xInventory lets the CSV and XML steps
        ' run.
        mResult = "0"
        xInventory()
        ' A cancel of the CSV sets mResult back to "0", so no XML is made after it.
        If mResult = "1" Then xCriaCSV()

        If mResult = "1" Then
            MsgBox("Extraiu os dados do Inventário. Vai agora criar o ficheiro para enviar à Autoridade Tributária", MsgBoxStyle.Information)
            ' rbValorizado chooses between the valued and unvalued XML layouts.
            If rbValorizado.Checked = True Then
                xLoadInvXMLVal()
            Else
                xLoadInvXMLNotVal()
            End If
            Dim mFich = Trim(sInvFileName.Text)
            MsgBox("Criou o ficheiro de Inventário em formato XML " & mFich & " mais o respectivo ficheiro CSV. Pode agora submeter o Inventário de " & sYearInv.Text.ToString & " usando qualquer um dos formatos.", MsgBoxStyle.Information)

            ' LOAD DOS DADOS - Confirma se existe File e Loads das Tabelas
            NicePanel3.Visible = False
            Dim op As New PCFN20_Show_DBF
            op.ShowDialog()
            op.Dispose()
        Else
            btnGeraInv.Enabled = True
            btnCancelInv.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Writes the work table to Inventario_&lt;year&gt;_&lt;contributor&gt;.csv in My Documents as
    ''' semicolon-separated lines under a header, replacing any earlier file of that name.
    ''' </summary>
    Public Function xCriaCSV()
        Dim myDocumentsFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        btnCancel.Visible = True

        Dim mSAFTCSVfile As String = myDocumentsFolder & "\Inventario_" & sYearInv.Text & "_" & Trim(mUContrib) & ".csv"
        If File.Exists(mSAFTCSVfile) Then File.Delete(mSAFTCSVfile)

        ' The work table is opened exclusively under the alias "Temp" and read from its first
        ' record.
        Select Case sx_Use(mInvFile, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            Case "0"
        End Select

        sx_GoTop()

        Dim oWrite As StreamWriter = File.CreateText(mSAFTCSVfile)
        Dim mOneString
        Dim mOutStr
        Dim mProdCat As String
        Dim mProdID
        Dim mProdDesc
        Dim mProdNrCode
        Dim mQuantity
        Dim mUOM

        mOneString = "ProductCategory;ProductCode;ProductDescription;ProductNumberCode;ClosingStockQuantity;UnitOfMeasure"
        oWrite.WriteLine(mOneString)

        'Verifica os dados
        i = 0
        Do While sx_Eof() = 0
            ' Every tenth record the message queue is pumped so the Cancel click can set mStop.
            If i Mod 10 = 0 Then
                Application.DoEvents()
            End If
            i = i + 1
            ' A cancel closes the table and the writer, which leaves a partial CSV on disk, and sets
            ' mResult to "0". mStop is reset so the next run does not stop at once.
            If mStop Then
                sx_CloseAll()
                oWrite.Close()
                mOutStr = "***** Interrompido pelo Operador"
                xWriterBox(mOutStr)
                btnCancel.Visible = False
                mStop = False
                mResult = "0"
                Exit Function
            End If
            mProdCat = sx_GetString("CAT")
            mProdID = Trim(sx_GetString("CODE"))
            mProdDesc = Trim(sx_GetString("DESCR"))
            mProdNrCode = Trim(sx_GetString("EAN"))
            ' An empty EAN falls back to the product code as the number code.
            If Len(Trim(mProdNrCode)) = 0 Then
                mProdNrCode = mProdID
            End If
            mUOM = Trim(sx_GetString("UNIT"))
            ' An empty unit defaults to "UN".
            If Len(Trim(mUOM)) = 0 Then
                mUOM = "UN"
            End If
            mQuantity = Trim(sx_GetString("QUANT"))

            ' CInt rounds the quantity to a whole number with banker's rounding, e.g. 2.5 gives 2
            ' and 3.5 gives 4; an empty or non-numeric quantity throws an exception here.
            mOneString = mProdCat + ";" + Trim(mProdID) + ";" + Trim(mProdDesc) + ";" + mProdNrCode + ";" + CInt(mQuantity).ToString + ";" + mUOM

            oWrite.WriteLine(mOneString)

            sx_Skip(1)

        Loop

        ' On a normal end mResult keeps the value xInventory left, so the caller goes on to the
        ' XML step.
        sx_Close()

        oWrite.Flush()
        oWrite.Close()

        Exit Function

    End Function
#End Region
End Class
