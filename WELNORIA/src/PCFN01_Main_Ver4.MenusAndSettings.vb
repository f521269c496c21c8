' Menu, print and settings handlers for the main form. Text in sLog is printed or previewed
' through PrintDocument1: each handler creates a new StringReader in the shared field Leitor, and
' the PrintPage handler reads it page by page. A folder chosen in the browser dialog or typed into
' sPath is written to the PCFDIR table in the temp folder, and then xSAFT_SetPath and
' xGetConfiguration reload the company settings and output file names. The date controls keep
' sDt1, sDt2 and mSAFTFile in step. The inventory button runs the extraction and then the CSV and
' XML writers, and mStop lets btnCancel stop the CSV loop.
Imports System.Windows.Forms.ButtonBase
Imports System.IO
Imports System.Environment
Imports System.Drawing
Imports System.Xml
Imports DevExpress.Mvvm.Native
Imports System.Drawing.Printing
Imports Apollo.ApolloAPI
Imports Outlook = Microsoft.Office.Interop.Outlook
Imports System.Security.AccessControl
Imports System.Net.Mail
Imports Microsoft.Win32
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.ComponentModel
Imports PureComponents.TreeView
Imports System.IO.Directory
Imports C1.C1Excel
Imports System.Math
Imports C1.Win.C1FlexGrid
Imports PROGRESS
Imports PCFDIR_DLL
Imports C1.Win.C1SuperTooltip
Imports System.Web.Security.AntiXss
Imports Microsoft.VisualBasic.CompilerServices
Imports System.Globalization.CultureInfo
Imports PureComponents.EntrySet.Controls
Imports Infragistics.Win.UltraWinGrid
Imports C1.Win.C1Input
Imports ComponentOwl.BetterListView
Imports C1.Framework
Imports dd = Report_Designer.Designer
Imports Spire.Pdf
Imports Spire.Pdf.Graphics

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    Private Sub ImprimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click
        Dim nLinha As Int32

        nLinha = Len(sLog.Text())
        ' Leitor must be recreated before every print, because a preview or an earlier print
        ' leaves the reader at the end of the text.
        PrintDialog1.Document = PrintDocument1

        Dim dSaft As String = sLog.Text

        Leitor = New StringReader(dSaft)

        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal Texto As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim nLinhaImpressao As Single = 0
        Dim posy As Single = 0
        Dim nContador As Int32 = 0
        Dim posx As Single = Texto.MarginBounds.Left
        Dim yPos As Single = Texto.MarginBounds.Top
        Dim dado As String = Nothing
        Dim fonte As Font = sLog.Font
        Dim pincel As New SolidBrush(Color.Black)
        ' Lines that fit on a page are the margin height divided by the font's line height, for
        ' example 900 / 15 = 60. The value is a Single, so a fractional result allows one more
        ' partly counted line.
        nLinhaImpressao = Texto.MarginBounds.Height / fonte.GetHeight(Texto.Graphics)
        ' The first line is read before the loop. Inside the loop the next line is read only while
        ' slots remain, so the line read last is never lost between pages.
        dado = Leitor.ReadLine()
        While nContador < nLinhaImpressao
            posy = yPos + (nContador * fonte.GetHeight(Texto.Graphics))
            Texto.Graphics.DrawString(dado, fonte, pincel, posx, posy, New StringFormat())
            nContador = nContador + 1
            If nContador < nLinhaImpressao Then dado = Leitor.ReadLine()
        End While
        ' Peek returns -1 only when the reader is exhausted. Otherwise the PrintPage event is
        ' raised again and continues from the current reader position.
        If Leitor.Peek() <> -1 Then
            Texto.HasMorePages = True
        Else
            Texto.HasMorePages = False
        End If
        pincel.Dispose()
    End Sub

    Private Sub miPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPreview.Click
        Dim msg As String

        Try
            Dim dSaft As String = sLog.Text

            ' The preview uses the same PrintDocument1 and PrintPage handler as printing, so it
            ' also needs a new reader over the current log text.
            Leitor = New StringReader(dSaft)

            Dim VisualizaRelat As New PrintPreviewDialog
            VisualizaRelat.Document = PrintDocument1
            VisualizaRelat.Text = "Visualizador da impressão"
            VisualizaRelat.WindowState = FormWindowState.Maximized
            VisualizaRelat.PrintPreviewControl.Zoom = 1
            VisualizaRelat.FormBorderStyle = FormBorderStyle.Fixed3D
            VisualizaRelat.ShowDialog()
        Catch ex As Exception
            msg = ex.Message.ToString()
            MsgBox(msg, MsgBoxStyle.Critical, "Erro na visualização da impressão")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' mStop is polled by long loops such as the one in xCriaCSV. The loop resets it to False
        ' after stopping.
        mStop = True
    End Sub

    Private Sub sSelect_Click(sender As Object, e As EventArgs) Handles sSelect.Click
        Dim FolderBrowser1 As New FolderBrowserDialog

        FolderBrowser1.SelectedPath = mPath1

        If FolderBrowser1.ShowDialog() = DialogResult.OK Then
            fPCFDIR = mTempFolder & "\PCFDIR"
            mPath1 = FolderBrowser1.SelectedPath
            ' The new folder is written to the D_PATH1 field of the first record of PCFDIR. The
            ' table is opened exclusively and then closed again, so the write fails if another
            ' user holds it.
            rc = sx_Use(fPCFDIR, "PCFDIR", OPEN_EXCLUSIVE, SDEFOX)
            sx_GoTop()
            sx_PutString("D_PATH1", mPath1)
            sx_Commit()
            sx_CloseAll()

            ' The trailing backslash is added only to the in-memory mPath1, after the value
            ' without it has been stored.
            If FolderBrowser1.SelectedPath.Substring(FolderBrowser1.SelectedPath.Length - 1) <> "\" Then
                mPath1 = FolderBrowser1.SelectedPath & "\"
            End If

            xSAFT_SetPath()

            xGetConfiguration()
        End If
    End Sub

    ''' <summary>
    ''' Reads company settings from fPCFCNF and then fPCFCNF2 in shared mode into the form's text
    ''' boxes and the fields mTipodeCalculo, mDec and mEcoProd. It then rebuilds the default output
    ''' file name from the tax number.
    ''' </summary>
    Function xGetConfiguration()
        Dim sR_COMPANY2, sR_COMPANY, sR_COMPANY1 As Object
        Dim sR_SIGLA, sR_COUNTRY As Object
        Dim sR_CONTRIB As Object
        Dim sFld As String

        xSAFT_USE(fPCFCNF, "SHARE")
        sR_COUNTRY = sx_GetString("R_COUNTRY")
        sR_COMPANY1 = Trim(sx_GetString("R_COMPANY1"))
        sR_COMPANY2 = Trim(sx_GetString("R_COMPANY2"))
        sR_COMPANY = sR_COMPANY1 + sR_COMPANY2
        ' The joined company name is cut to at most 100 characters. Mid returns shorter strings
        ' whole.
        If Len(Trim(sR_COMPANY)) > 100 Then
            sR_COMPANY = Mid(sR_COMPANY, 1, 100)
        Else
            sR_COMPANY = Mid(sR_COMPANY, 1, 100)
        End If
        sR_SIGLA = sx_GetString("R_SIGLA")
        sR_CONTRIB = Trim(sx_GetString("R_CONTRIB"))
        sCompany1.Text = sx_GetString("R_COMPANY1")
        sCompany2.Text = sx_GetString("R_COMPANY2")
        sSigla.Text = sR_SIGLA
        sContrib.Text = sR_CONTRIB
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
        mTipodeCalculo = sx_GetString("R_CALC_TP")
        ' Val gives 0 when R_DEC is blank or not numeric.
        mDec = Val(sx_GetString("R_DEC"))
        sx_Close()


        xSAFT_USE(fPCFCNF2, "SHARE")
        sCity.Text = sx_GetString("R_CITY")
        sPostal.Text = sx_GetString("R_POSTAL")
        sWebsite.Text = sx_GetString("R_WEBSITE")

        sSaftId.Text = sx_GetString("R_SAFTID")
        mEcoProd = Trim(sx_GetString("R_ECOPROD"))
        sx_Close()

        sFld = GetFolderPath(Environment.SpecialFolder.MyDocuments)

        ' Example: a tax number of " 123 " gives SAF_123.xml in My Documents. The date handlers
        ' later replace this name with one that carries a period suffix.
        mSAFTFile = sFld & "\SAF_" & Trim(sR_CONTRIB) & ".xml"
        mSchemaFile = sFld & "\SAFTPT_1.04_01.XSD"

        sFich.Text = mSAFTFile
        sPath.Text = mPath1
    End Function

    Private Sub LimpaVisualizaçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimpaVisualizaçãoToolStripMenuItem.Click
        sLog.Clear()
        sLog.Refresh()

    End Sub
    Private Sub rbTest_Click(sender As Object, e As EventArgs)
        Dim bImprimir As Object

        sLog.Visible = True
        fg.Visible = False
        bImprimir = False
        btnCancel.Visible = True
        xVerificaDados()
        btnCancel.Visible = False

    End Sub

    Private Sub miPrint2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint2.Click
        ' fg is printed with this title, scaled to the page width, after the user confirms the
        ' print dialog.
        fg.PrintGrid("Ficheiro SAFT-PT",
                  PrintGridFlags.FitToPageWidth _
                    Or PrintGridFlags.ShowPrintDialog _
                    Or PrintGridFlags.ShowHighlight
        )

    End Sub


    Private Sub miExpandAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExpandAll.Click
        Dim i, nCount, msgResult

        nCount = fg.Rows.Count
        ' Above 2000 rows the user is asked to confirm, because each node is changed one at a
        ' time.
        If nCount > 2000 Then
            msgResult = MsgBox("Existem " & nCount.ToString() & " nodes" & vbCrLf &
            "Operação pode tornar-se lenta. Quer continuar?", MsgBoxStyle.YesNo)

            If msgResult = MsgBoxResult.No Then Exit Sub

        End If
        Me.Cursor = Cursors.WaitCursor

        ' The loop starts at index 1, so row 0 is never visited. Rows that are not nodes are
        ' skipped.
        For i = 1 To nCount - 1
            Dim row As C1.Win.C1FlexGrid.Row = fg.Rows(i)
            If row.IsNode Then
                row.Node.Collapsed = False
            End If
        Next
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ColapsarTodosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ColapsarTodosToolStripMenuItem.Click
        Dim i, nCount, msgResult
        nCount = fg.Rows.Count

        If nCount > 2000 Then
            msgResult = MsgBox("Existem " & nCount.ToString() & " nodes" & vbCrLf &
            "Operação pode tornar-se lenta. Quer continuar?", MsgBoxStyle.YesNo)

            If msgResult = MsgBoxResult.No Then Exit Sub

        End If

        Me.Cursor = Cursors.WaitCursor
        For i = 1 To nCount - 1
            Dim row As C1.Win.C1FlexGrid.Row = fg.Rows(i)
            If row.IsNode Then
                row.Node.Collapsed = True
            End If
        Next
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cbMensal_CheckedChanged(sender As Object, e As EventArgs) Handles cbMensal.CheckedChanged
        Dim sFld As String
        Dim mAnoMes, sR_CONTRIB As Object
        Dim lastDay, FirstDay As Date

        sR_CONTRIB = sContrib.Text

        ' When unchecked, the range runs from 1 January of the year in sAno to today. The string
        ' is parsed with the current culture's date format.
        If cbMensal.Checked = False Then
            sDt1.Value = CType("01/01/" & sAno.Text, Date)
            sDt2.Value = Date.Today
        Else
            ' When checked, the range is the previous full month. For example, if today is in
            ' March, FirstDay is 1 February and lastDay is the day before 1 March.
            lastDay = New DateTime(Date.Today.Year, Date.Today.Month, 1)
            FirstDay = lastDay.AddMonths(-1)
            lastDay = lastDay.AddDays(-1)
            sDt1.Value = FirstDay
            sDt2.Value = lastDay
        End If

        sFld = GetFolderPath(Environment.SpecialFolder.MyDocuments)

        If cbMensal.Checked = True Then
            ' Adding 100 pads the month to two digits. For example, month 3 becomes "103", and Mid
            ' from position 2 with length 2 gives "03".
            mAnoMes = sDt1.Value.Year.ToString & Mid((sDt1.Value.Month + 100).ToString, 2, 2)

            mSAFTFile = sFld & "\SAF_" & Trim(sR_CONTRIB) & "_" & mAnoMes & ".xml"
        Else
            mSAFTFile = sFld & "\SAF_" & Trim(sR_CONTRIB) & "_" & DTOS(sDt1.Text) & "_" & DTOS(sDt2.Text) & ".xml"
        End If

        sFich.Text = mSAFTFile

    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
        sLog.SelectAll()
        sLog.Copy()
        sLog.HideSelection = True
        MsgBox("Texto copiado para o Clipboard", MsgBoxStyle.Information)
    End Sub

    Private Sub sPath_MouseLeave(sender As Object, e As EventArgs) Handles sPath.MouseLeave
        ' The stored path is updated only when the trimmed box text differs from mPath1. This
        ' avoids rewriting PCFDIR every time the mouse leaves the box.
        If Trim(mPath1) <> Trim(sPath.Text) Then
            mPath1 = sPath.Text
            ' The length check keeps an empty box from reaching Substring with a negative index.
            ' An empty path is still stored as-is.
            If mPath1.Length > 0 AndAlso mPath1.Substring(mPath1.Length - 1) <> "\" Then
                mPath1 += "\"
            End If
            fPCFDIR = mTempFolder & "\PCFDIR"
            rc = sx_Use(fPCFDIR, "PCFDIR", OPEN_EXCLUSIVE, SDEFOX)
            sx_GoTop()
            sx_PutString("D_PATH1", mPath1)
            sx_Commit()
            sx_CloseAll()
            xSAFT_SetPath()
            xGetConfiguration()

        End If
    End Sub

    Private Sub sDt1_TextChanged(sender As Object, e As EventArgs) Handles sDt1.TextChanged
        Dim mAnoMes, sR_CONTRIB As Object
        Dim sFld As String

        sR_CONTRIB = sContrib.Text

        sFld = GetFolderPath(Environment.SpecialFolder.MyDocuments)

        Dim lastDay As Int32

        ' Adding days-in-month minus one to sDt1 makes sDt2 the last day of that month when sDt1
        ' is the first. For example, a 30-day month starting on the 1st gets 29 days added, which
        ' gives the 30th.
        lastDay = System.DateTime.DaysInMonth(sDt1.Value.Year, sDt1.Value.Month) - 1

        sDt2.Value = CType(DateAdd(DateInterval.Day, lastDay, sDt1.Value).ToString, Date)

        sDt2.Refresh()

        If cbMensal.Checked = True Then
            mAnoMes = sDt1.Value.Year.ToString & Mid((sDt1.Value.Month + 100).ToString, 2, 2)

            mSAFTFile = sFld & "\SAF_" & Trim(sR_CONTRIB) & "_" & mAnoMes & ".xml"
        Else
            mSAFTFile = sFld & "\SAF_" & Trim(sR_CONTRIB) & "_" & DTOS(sDt1.Text) & "_" & DTOS(sDt2.Text) & ".xml"
        End If
        sFich.Text = mSAFTFile

    End Sub

    Private Sub btnGeraInv_Click(sender As Object, e As EventArgs) Handles btnGeraInv.Click
        Dim sResult As Object

        ' The stock schema is expected in My Documents. If it is missing, it is copied from the
        ' program folder, overwriting any file of the same name.
        mSchemaFile = GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Stock_1_2.xsd"

        If File.Exists(mSchemaFile) = False Then
            mPrgFolder = GetFolderPath(Environment.SpecialFolder.ProgramFiles)

            File.Copy(mPrgFolder + "\Beldavel\LaserWin\Stock_1_2.xsd", mSchemaFile, True)
        End If

        btnGeraInv.Enabled = False
        btnCancelInv.Enabled = True

        Dim mAt As String

        ' The work table path is mTempFolder joined directly to "F0000IVX" with no separator, so
        ' mTempFolder must already end with one. xCriaCSV opens the same path.
        xCriaInvFile(mTempFolder + "F" + "0000" + "IVX")

        Label34.Text = ""
        ' mResult is reset to "0" so that only a "1" set during xInventory counts as success.
        mResult = "0"

        xInventory()


        If mResult = "1" Then
            xCriaCSV()
            MsgBox("Extraiu os dados do Inventário. Vai agora criar o ficheiro para enviar à Autoridade Tributária", MsgBoxStyle.Information)
            ' rbValorizado selects between the XML writer with values and the one without.
            If rbValorizado.Checked = True Then
                xLoadInvXMLVal()
            Else
                xLoadInvXMLNotVal()
            End If
            mAt = Trim(sInvFileName.Text)
            MsgBox("Criou o ficheiro de Inventário em formato XML " & mAt & " mais o respectivo ficheiro CSV. Pode agora submeter o Inventário de " &
                   sYearInv.Text.ToString() & " usando qualquer um dos formatos.", MsgBoxStyle.Information)

            NicePanel3.Visible = False

            Dim VisualizaRelat As New PCFN20_Show_DBF

            VisualizaRelat.ShowDialog()
        Else
            ' The buttons are restored only on failure. After success they stay disabled while the
            ' panel is hidden.
            btnGeraInv.Enabled = True
            btnCancelInv.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Writes one semicolon-separated line per record of the work table filled by xInventory to
    ''' Inventario_&lt;year&gt;_&lt;tax number&gt;.csv in My Documents. A header line comes first.
    ''' </summary>
    Function xCriaCSV()
        Dim sTab, sPath, sFileName As String
        Dim mCat, mCode, mDescr, mEan, mUnit, sResult
        Dim mCount As Object

        btnCancel.Visible = True
        sPath = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        sFileName = sPath & "\Inventario_" & sYearInv.Text & "_" & Trim(sContrib.Text) & ".csv"

        ' An existing file is deleted first, so each run starts from an empty file.
        If File.Exists(sFileName) Then
            File.Delete(sFileName)
        End If

        sTab = mTempFolder + "F" + "0000" + "IVX"
        sResult = sx_Use(sTab, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()
        Dim sw As IO.StreamWriter = System.IO.File.CreateText(sFileName)
        sResult = "ProductCategory;ProductCode;ProductDescription;ProductNumberCode;ClosingStockQuantity;UnitOfMeasure"
        sw.WriteLine(sResult)
        mCount = 0
        While sx_Eof() = 0
            ' Application.DoEvents runs every 10 records so that a click on btnCancel can set
            ' mStop while this loop runs.
            If mCount Mod 10 = 0 Then
                Application.DoEvents()
            End If
            mCount += 1
            If mStop = True Then
                sx_CloseAll()
                sResult = "***** Interrompido pelo Operador"
                xWriterBox(sResult)
                btnCancel.Visible = False
                mStop = False
                Exit Function
            End If
            mCat = sx_GetString("CAT")
            mCode = Trim(sx_GetString("CODE"))
            mDescr = Trim(sx_GetString("DESCR"))
            mEan = Trim(sx_GetString("EAN"))
            ' When a record has no EAN, its product code is written in its place.
            If Len(Trim(mEan)) = 0 Then
                mEan = mCode
            End If

            mUnit = Trim(sx_GetString("UNIT"))

            If Len(Trim(mUnit)) = 0 Then
                ' A blank unit defaults to "UN".
                mUnit = "UN"
            End If

            mQuant = Trim(sx_GetString("QUANT"))

            ' CInt rounds the quantity to a whole number, with halves going to the even neighbour.
            ' For example, 2.5 gives 2 and 3.5 gives 4. The string is parsed with the current
            ' culture.
            sResult = mCat + ";" + Trim(mCode) + ";" + Trim(mDescr) + ";" + mEan + ";" + CInt(mQuant).ToString() + ";" + mUnit
            sw.WriteLine(sResult)
            sx_Skip(1)
        End While
        sx_Close()
        ' Flushing and closing the writer is what commits the buffered lines to disk.
        sw.Flush()
        sw.Close()

    End Function


End Class
