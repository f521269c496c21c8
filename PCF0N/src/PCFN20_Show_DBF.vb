' Loads the inventory table through the sx_ table calls into Grid1 when the form opens, summing
' quantity, value and row count into the form's fields. One toolbar button saves the grid as an
' .xls file in the user's documents folder and can open it in Excel. Another shows the sums in
' NicePanel1, which btnOK hides again.
Imports System.Windows.Forms
Imports System.IO
Imports Microsoft.Win32
Imports Microsoft.Office.Interop
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports Apollo.ApolloAPI

Public Class PCFN20_Show_DBF

    ''' <summary>
    ''' Filled only by xLoadFile, which resets them before each load, and shown by
    ''' ToolStripButton3_Click.
    ''' </summary>
    Dim mQuantTot As Integer = 0
    Dim mValueTot As Double = 0
    Dim mTotalRecords As Integer
    Dim C1XLBook1 As New C1XLBook()
    Dim sheet As XLSheet = C1XLBook1.Sheets(0)

    Private Sub PCFN20_Show_DBF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The totals panel stays hidden until ToolStripButton3 is clicked.
        NicePanel1.Visible = False
        xLoadFile()
    End Sub

    Function xLoadFile()
        Dim s, cat, code, descr, ean, quant As Object
        Dim op As Object
        Dim up As Object
        Dim pmc, total As Object

        Grid1.ExtendLastCol = True
        Grid1.Redraw = False
        ' Keeping one row leaves only the header row and drops rows from any earlier load.
        Grid1.Rows.Count = 1
        mInvFile = mTempFolder + "F0000IVX"
        ' The table is opened exclusively and released again by sx_CloseAll once the loop ends.
        op = sx_Use(mInvFile, "PCFINV", OPEN_EXCLUSIVE, SDEFOX)
        ' os Specials 
        sx_SetTranslate(-1)             ' !!! sempre
        sx_SetDeleted(-1)
        sx_Select(op)

        mQuantTot = 0
        mValueTot = 0
        mTotalRecords = 0

        sx_GoTop()

        While sx_Eof() = 0
            cat = sx_GetString("CAT")
            code = sx_GetString("CODE")
            descr = sx_GetString("DESCR")
            ean = sx_GetString("EAN")
            quant = sx_GetDouble("QUANT")
            up = sx_GetString("UNIT")
            pmc = sx_GetDouble("PMC")

            ' For example, QUANT 3 and PMC 2.5 give 7.5, which is also added to mValueTot.
            total = quant * pmc

            ' The leading tab leaves the grid's first column empty, so CAT lands in the second
            ' column.
            s = vbTab

            s = s & cat & vbTab             ' cat
            s = s & code & vbTab                ' code
            s = s & descr & vbTab               ' descr
            s = s & ean & vbTab                    ' ean
            s = s & quant & vbTab      ' quant
            s = s & up & vbTab                    ' unit
            s = s & pmc & vbTab                      ' pmc
            ' No trailing tab, so the total fills the last column, which ExtendLastCol stretches.
            s = s & total

            mQuantTot = mQuantTot + quant
            mValueTot = mValueTot + total
            mTotalRecords = mTotalRecords + 1

            Grid1.AddItem(s)
            sx_Skip(1)
        End While

        sx_CloseIndexes()
        sx_CloseAll()

        ' Redraw was off during the loop, so the grid repaints once instead of once per added row.
        Grid1.Redraw = True
        Me.Cursor = Cursors.Default
        Me.Refresh()

        Return True

    End Function

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        xCreateExcel()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        'quit
        Me.Close() ' Close, and the caller disposes it: a modal form that disposes itself leaves, under Mono, its owner disabled
    End Sub

    Function xCreateExcel()
        Dim regKey As Object
        Dim officeInstalled As Object
        Dim report_app As Excel.Application
        Dim sDirFile As String
        Dim sFile As String
        Dim response As Object
        Dim MyPath As String

        ' Excel counts as present when the excel.application key exists under HKEY_CLASSES_ROOT;
        ' without it only the message appears and nothing is saved.
        regKey = Registry.ClassesRoot.OpenSubKey("excel.application")

        If (regKey Is Nothing) Then
            MsgBox("Excel não foi detectado neste computador", vbCritical)
            officeInstalled = "0"
        Else
            officeInstalled = "1"
            regKey.Close()
        End If

        MyPath = Environment.GetFolderPath(Environment.SpecialFolder.Personal)

        sFile = "Inventario"
        sDirFile = MyPath + "\" + sFile + ".xls"

        If officeInstalled = "1" Then
            ' From here any runtime error jumps to LOG_ERRO, which reports the file name and the
            ' error text.
            On Error GoTo LOG_ERRO

            MyPath = Environment.GetFolderPath(Environment.SpecialFolder.Personal)

            sFile = "Inventario"
            sDirFile = MyPath + "\" + sFile + ".xls"

            MsgBox("Vai gravar o ficheiro " + sDirFile, vbInformation, response)

            ' Se já existe
            If System.IO.File.Exists(sDirFile) Then
                ' An existing file is removed first, so the new export always replaces it.
                System.IO.File.Delete(sDirFile)
            End If

            ' IncludeFixedCells writes the header row into the sheet as well.
            Grid1.SaveExcel(sDirFile, sFile, FileFlags.IncludeFixedCells)

            response = MsgBox("Criou o ficheiro. Abre o Excel?", vbYesNo, "Dranovik")
            ' Answering No keeps the saved file and does not start Excel.
            If Not (response = vbYes) Then Exit Function

            report_app = New Excel.Application
            report_app.Visible = True

            Dim report_sheet As Excel.Worksheet = report_app.Workbooks.Open(sDirFile).Worksheets(1)

            ' Leaving here keeps the success path from falling through to the error message.
            Exit Function

            ' Erro
LOG_ERRO:
            MsgBox("Erro de Abertura do ficheiro " + sDirFile + vbCrLf + Err.Description, vbCritical)

        End If
    End Function


    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        ' Totais
        NicePanel1.Visible = True

        ' Quantity is shown with no decimals; value is shown as currency with two decimals.
        Label1.Text = FormatNumber(mQuantTot, 0)        ' Conferência
        Label2.Text = FormatCurrency(mValueTot, 2)        ' Conferência

        Label6.Text = FormatNumber(mTotalRecords, 0)

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' OK
        NicePanel1.Visible = False
    End Sub
End Class
