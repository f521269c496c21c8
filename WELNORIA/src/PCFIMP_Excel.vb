' Imports a spreadsheet into a local DBF table named DOP and exports that table back out as an
' Excel file. The user picks a workbook, which LoadExcel places in C1FlexGrid1. Create then
' rebuilds the table through xCriaTempFile and copies each data row into it with the ApolloAPI sx_
' calls. Export reads the table back into the grid through xLoadDBF, saves the grid as DOP.xls and
' can open that file in Excel through Office interop. The grid is the state shared by both
' directions, and mTempFolder decides where the table lives.
Imports Apollo.ApolloAPI
Imports System.IO
Imports Microsoft.Office.Interop
Imports Microsoft.Win32

Public Class PCFIMP_Excel

    Private Sub PCFIMP_Excel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The grid starts without its default blank rows, so Create before any sheet is loaded
        ' finds it empty.
        C1FlexGrid1.Rows.Count = C1FlexGrid1.Rows.Fixed


    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Dispose closes the form and releases it together with its controls.
        Dispose()
    End Sub

    Private Sub btnFileDialog_Click(sender As Object, e As EventArgs) Handles btnFileDialog.Click
        Dim OPF As New System.Windows.Forms.OpenFileDialog
        Dim FoundFile

        OPF.DefaultExt = "xlsx"
        ' The two filter entries let the user pick either an .xls or an .xlsx file, and LoadExcel
        ' receives the chosen path whatever its format.
        OPF.Filter = "Excel Worksheets 2003(*.xls)|*.xls|Excel Worksheets 2007(*.xlsx)|*.xlsx"
        OPF.CheckPathExists = True
        OPF.CheckFileExists = True
        OPF.Title = "Seleccione um ficheiro"
        OPF.InitialDirectory = mDirectory

        If OPF.ShowDialog() = DialogResult.OK Then
            FoundFile = OPF.FileName
            C1FlexGrid1.LoadExcel(FoundFile)
        End If

        ' btnCreate is enabled even when the dialog is cancelled, so Create may run on a grid that
        ' holds no sheet; the row-count check in Create covers that case.
        btnCreate.Enabled = True
    End Sub


    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click

        Dim lqtd As Double
        Dim lstatus, LREFFORN, LNOME, LDOP, LDOP_NAME, LREACT_FOGO, lperigo As Object
        Dim LDOP_YEAR, LORGANISMO, LNORMA, ldop_Addr, LUSO As Object

        lqtd = C1FlexGrid1.Rows.Count

        ' A grid with no rows beyond the two skipped leading rows is treated as an empty sheet;
        ' any other count goes on to build the table.
        If lqtd <= 2 Then
            MsgBox("Folha de Excel vazia")
            Exit Sub
        End If

        ' The path has no extension because xCriaTempFile appends .DBF and .CDX itself, and sx_Use
        ' is given the same base name.
        lstatus = mTempFolder & "DOP"
        xCriaTempFile(lstatus)

        ' xCriaTempFile closes the table once it has been created, so it is reopened here under
        ' the alias Dop, with exclusive access, before any rows are appended.
        Dim lerro = sx_Use(lstatus, "Dop", OPEN_EXCLUSIVE, SDEFOX)

        ' Grid columns 1 to 11 feed the eleven fields after STATUS, and column 0 is never read. A
        ' grid of 5 rows yields rows 2, 3 and 4, so three records are written.
        For i As Integer = 2 To lqtd - 1
                LREFFORN = C1FlexGrid1.GetData(i, 1)
                LNOME = C1FlexGrid1.GetData(i, 2)
                LDOP = C1FlexGrid1.GetData(i, 3)
                LDOP_NAME = C1FlexGrid1.GetData(i, 4)
                LREACT_FOGO = C1FlexGrid1.GetData(i, 5)
                lperigo = C1FlexGrid1.GetData(i, 6)
                LDOP_YEAR = C1FlexGrid1.GetData(i, 7)
                LORGANISMO = C1FlexGrid1.GetData(i, 8)
                ' A numeric cell such as 12 becomes "0012", which fits the four-character
                ' ORGANISMO field. A cell that already holds a string passes through unchanged,
                ' because a custom numeric format has no effect on strings.
                LORGANISMO = String.Format("{0:0000}", LORGANISMO)
                LNORMA = C1FlexGrid1.GetData(i, 9)
                ldop_Addr = C1FlexGrid1.GetData(i, 10)
                LUSO = C1FlexGrid1.GetData(i, 11)

                ' Each grid row becomes a new blank record that is filled field by field and
                ' committed before the next row; STATUS always receives a single space.
                sx_AppendBlank()
                sx_PutString("STATUS", Space(1))
                ' Only the first seven characters of the reference are kept, even though the field
                ' is 15 wide; a shorter value is stored whole.
                sx_PutString("REFFORN", Mid(LREFFORN, 1, 7))
                sx_PutString("NOME", LNOME)
                sx_PutString("DOP", LDOP)
                sx_PutString("DOP_NAME", LDOP_NAME)
                sx_PutString("REACT_FOGO", LREACT_FOGO)
                sx_PutString("PERIGO", lperigo)
                sx_PutString("DOP_YEAR", LDOP_YEAR)
                sx_PutString("ORGANISMO", LORGANISMO)
                sx_PutString("NORMA", LNORMA)
                sx_PutString("DOP_ADDR", ldop_Addr)
                sx_PutString("USO", LUSO)
                sx_Commit()

            Next

            ' Closing the table here lets xLoadDBF open it again with exclusive access later.
            sx_CloseAll()

            MsgBox("Ficheiro C:\L2000Temp\DOP.dbf criado com exito")

    End Sub

    ''' <summary>
    ''' Deletes any earlier DBF and its CDX index and creates an empty table with the twelve
    ''' character fields that Create fills. File.Delete raises no error when a file is absent, so
    ''' the first run works as well.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        Dim w_ret
        Dim w_structure As Integer

        File.Delete(w_file & ".DBF")
        File.Delete(w_file & ".CDX")

        ' The structure count of 12 matches the twelve sx_CreateField calls below, all of them
        ' character fields with no decimals.
        w_structure = 12

        w_ret = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_structure)
        sx_CreateField("STATUS", "C", 10, 0)
        sx_CreateField("REFFORN", "C", 15, 0)
        sx_CreateField("NOME", "C", 60, 0)
        sx_CreateField("DOP", "C", 20, 0)
        sx_CreateField("DOP_NAME", "C", 60, 0)
        sx_CreateField("REACT_FOGO", "C", 30, 0)
        sx_CreateField("PERIGO", "C", 3, 0)
        sx_CreateField("DOP_YEAR", "C", 2, 0)
        sx_CreateField("ORGANISMO", "C", 4, 0)
        sx_CreateField("NORMA", "C", 30, 0)
        sx_CreateField("DOP_ADDR", "C", 90, 0)
        sx_CreateField("USO", "C", 180, 0)
        sx_CreateExec()
        sx_Close()

    End Function

    Private Sub btnCriaExcel_Click(sender As Object, e As EventArgs) Handles btnCriaExcel.Click

        Dim controle
        Dim mysheet As Object
        Dim w_Temp As String
        Dim w_resp As Object

        ' Excel is taken as installed only if the excel.application key exists under
        ' HKEY_CLASSES_ROOT; the key is opened only to test for it and is closed straight away.
        controle = Registry.ClassesRoot.OpenSubKey("excel.application")

        If controle Is Nothing Then
            MsgBox("Excel não foi detectado neste computador", MsgBoxStyle.Critical)
            mExcelInstalled = "0"
        Else
            mExcelInstalled = "1"
            controle.Close()
        End If


        If mExcelInstalled = "1" Then

            ' The grid is refilled from the DOP table, so the exported sheet holds the table's
            ' contents rather than the last imported workbook.
            xLoadDBF()

            mTempFolder = "C:\L2000Temp\"

            w_Temp = mTempFolder & "DOP.xls"

            If MsgBox("Cria o ficheiro " & w_Temp & "?", MsgBoxStyle.YesNo, mSystemName) = vbYes Then

                ' From here on, any failure in deleting, saving or starting Excel jumps to label1
                ' and shows the error message.
                On Error GoTo label1

                ' The old file is removed first, so SaveExcel always writes a new workbook.
                If File.Exists(w_Temp) Then
                    File.Delete(w_Temp)
                End If

                C1FlexGrid1.SaveExcel(w_Temp, "DOP")

                w_resp = MsgBox("Criou o ficheiro. Abre o Excel?", MsgBoxStyle.YesNo, mSystemName)
                If w_resp <> vbYes Then Exit Sub

                Dim xlsApp As Microsoft.Office.Interop.Excel.Application
                Dim xlsBooks As Microsoft.Office.Interop.Excel.Workbooks
                Dim xlsSheets As Excel.Worksheet

                ' A visible Excel instance is started and the saved file is opened in it, leaving
                ' the user to work in Excel.
                xlsApp = New Microsoft.Office.Interop.Excel.Application
                xlsApp.Visible = True

                xlsBooks = xlsApp.Workbooks
                mySheet = xlsBooks.Open(w_Temp).Worksheets(1)

                ' Leaving here keeps the error message from showing after a successful run.
                Exit Sub

label1:         'Error handler for the file open

                MsgBox("Erro de Abertura do ficheiro " & w_Temp, MsgBoxStyle.Critical)

            End If

        End If

    End Sub

    Function xLoadDBF()

        Dim rReg

        Dim temp, mfield_1, mfield_2, mfield_3, mfield_4, mfield_5, mfield_6, mfield_7, mfield_8, mfield_9

        Dim mfield_10, mfield_11, mfield_12

        C1FlexGrid1.ExtendLastCol = True

        ' Redraw stays off while rows are added one at a time, so the grid repaints once at the
        ' end.
        C1FlexGrid1.Redraw = False


        rReg = sx_Use(mTempFolder & "DOP", "Dop", OPEN_EXCLUSIVE, SDEFOX)

        sx_GoTop()

        ' All rows are cleared, and one column is added beyond the field count, so that the
        ' leading empty cell of each line takes column 0 and the fields land in columns 1 to 12.
        C1FlexGrid1.Rows.Count = 0

        C1FlexGrid1.Cols.Count = sx_FieldCount() + 1

        ' Every tab-separated line starts with a tab, which leaves column 0 blank.
        temp = vbTab

        temp = temp & sx_FieldName(1) & vbTab

        temp = temp & sx_FieldName(2) & vbTab

        temp = temp & sx_FieldName(3) & vbTab

        temp = temp & sx_FieldName(4) & vbTab

        temp = temp & sx_FieldName(5) & vbTab

        temp = temp & sx_FieldName(6) & vbTab

        temp = temp & sx_FieldName(7) & vbTab

        temp = temp & sx_FieldName(8) & vbTab

        temp = temp & sx_FieldName(9) & vbTab

        temp = temp & sx_FieldName(10) & vbTab

        temp = temp & sx_FieldName(11) & vbTab

        temp = temp & sx_FieldName(12) & vbTab

        ' The first line added holds the field names, so row 0 becomes the header.
        C1FlexGrid1.AddItem(temp)

        Dim i = 1
        ' Records are read from the top until sx_Eof reports the end, and each record becomes one
        ' grid row in field order.
        Do While sx_Eof() = 0

            mfield_1 = sx_GetString(sx_FieldName(1))

            mfield_2 = sx_GetString(sx_FieldName(2))

            mfield_3 = sx_GetString(sx_FieldName(3))

            mfield_4 = sx_GetString(sx_FieldName(4))

            mfield_5 = sx_GetString(sx_FieldName(5))

            mfield_6 = sx_GetString(sx_FieldName(6))

            mfield_7 = sx_GetString(sx_FieldName(7))

            mfield_8 = sx_GetString(sx_FieldName(8))

            mfield_9 = sx_GetString(sx_FieldName(9))

            mfield_10 = sx_GetString(sx_FieldName(10))

            mfield_11 = sx_GetString(sx_FieldName(11))

            mfield_12 = sx_GetString(sx_FieldName(12))

            temp = vbTab

            temp = temp & (mfield_1) & vbTab

            temp = temp & (mfield_2) & vbTab

            temp = temp & (mfield_3) & vbTab

            temp = temp & (mfield_4) & vbTab

            temp = temp & (mfield_5) & vbTab

            temp = temp & (mfield_6) & vbTab

            temp = temp & (mfield_7) & vbTab

            temp = temp & (mfield_8) & vbTab

            temp = temp & (mfield_9) & vbTab

            temp = temp & (mfield_10) & vbTab

            temp = temp & (mfield_11) & vbTab

            temp = temp & (mfield_12) & vbTab

            C1FlexGrid1.AddItem(temp)

            sx_Skip(1)

            i = i + 1

        Loop

        sx_CloseAll()

        C1FlexGrid1.Redraw = True

        C1FlexGrid1.Refresh()

    End Function

    Private Sub UltraButton1_Click(sender As Object, e As EventArgs)
        ' Reloads the DOP table into the grid through the same path the export uses.
        xLoadDBF()
    End Sub

End Class
