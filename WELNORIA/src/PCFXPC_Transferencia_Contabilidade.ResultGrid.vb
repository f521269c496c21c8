' Fills the one C1FlexGrid, Grid1, from temporary xBase tables read through the sx_ calls, then
' prints it through the CRPrint form or exports it to Excel. Each Show_ method follows the same
' order. It resets Grid1 to its header row and makes it read-only with whole-row selection. It
' calls a column-layout routine, opens one table and walks it from top to end. Each record becomes
' one tab-separated row, then the table is closed and painting is resumed. The layout must come
' first, because AddItem splits each row on tabs into the columns that already exist.
Imports Apollo.ApolloAPI
Imports System.IO
Imports C1.Win.C1FlexGrid


Partial Public Class PCFXPC_Transferencia_Contabilidade
    Inherits System.Windows.Forms.Form

#Region "Defenir Grid"
    ''' <summary>
    ''' Sets the client layout. Cols.Count = 1 keeps only the fixed column 0, and the captions,
    ''' widths and alignments below assume that columns 1 through 10 exist after the Add call.
    ''' Rows.Count = 1 leaves only the header row, so old data rows are dropped while the layout
    ''' changes.
    ''' </summary>
    Function xDefineGrid1_Cli()
        Grid1.Cols.Count = 1
        Grid1.Cols.Add(15)
        Grid1.Cols(1).Caption = "Tp"


        Grid1.Cols(2).Caption = "Conta"
        Grid1.Cols(3).Caption = "NIF"
        Grid1.Cols(4).Caption = "Nome1"
        Grid1.Cols(5).Caption = "Nome2"
        Grid1.Cols(6).Caption = "Morada"
        Grid1.Cols(7).Caption = "Localidade"
        Grid1.Cols(8).Caption = "Pais"
        Grid1.Cols(9).Caption = "Postal"
        Grid1.Cols(10).Caption = "Foto"

        Grid1.Cols(1).Width = 30
        Grid1.Cols(2).Width = 70
        Grid1.Cols(3).Width = 160
        Grid1.Cols(4).Width = 300
        Grid1.Cols(5).Width = 300
        Grid1.Cols(6).Width = 300
        Grid1.Cols(7).Width = 300
        Grid1.Cols(8).Width = 40
        Grid1.Cols(9).Width = 80
        Grid1.Cols(10).Width = 320

        'alinhamentos
        Grid1.Cols(1).TextAlign = TextAlignEnum.CenterCenter
        Grid1.Cols(2).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(3).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(4).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(5).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(6).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(7).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(8).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(9).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(10).TextAlign = TextAlignEnum.LeftCenter


        Grid1.Rows.Count = 1

    End Function

    ''' <summary>
    ''' Sets the 8-column sales layout the same way. Data rows come from Show_Grid3_Inv: dates and
    ''' document types are centred, and the Valor and Iva amounts are right-aligned.
    ''' </summary>
    Function xDefineGrid2_Base()
        Grid1.Cols.Count = 1
        Grid1.Cols.Add(8)

        Grid1.Cols(1).Caption = "Data"
        Grid1.Cols(2).Caption = "Docº"
        Grid1.Cols(3).Caption = "Nº Docº"
        Grid1.Cols(4).Caption = "Cliente"
        Grid1.Cols(5).Caption = "Valor"
        Grid1.Cols(6).Caption = "Iva"
        Grid1.Cols(7).Caption = "Taxa"
        Grid1.Cols(8).Caption = "Merc"

        Grid1.Cols(1).Width = 90
        Grid1.Cols(2).Width = 40
        Grid1.Cols(3).Width = 80
        Grid1.Cols(4).Width = 80
        Grid1.Cols(5).Width = 80
        Grid1.Cols(6).Width = 80
        Grid1.Cols(7).Width = 40
        Grid1.Cols(8).Width = 40

        Grid1.Cols(1).TextAlign = TextAlignEnum.CenterCenter
        Grid1.Cols(2).TextAlign = TextAlignEnum.CenterCenter
        Grid1.Cols(3).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(4).TextAlign = TextAlignEnum.LeftCenter
        Grid1.Cols(5).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(6).TextAlign = TextAlignEnum.RightCenter
        Grid1.Cols(7).TextAlign = TextAlignEnum.CenterCenter
        Grid1.Cols(8).TextAlign = TextAlignEnum.CenterCenter

        Grid1.Rows.Count = 1

    End Function

#End Region

#Region "INVENTARIO"

    ''' <summary>
    ''' Lists the inventory table at w_file. Each record adds 13 tab-separated values starting at
    ''' column 1. The layout comes from xDefineGrid1_Base, so that routine must provide at least 13
    ''' data columns.
    ''' </summary>
    Public Function Show_Grid1_Inv()
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.ShowCursor = False

        ' Define o new Grid
        xDefineGrid1_Base()

        ' Painting stays off while rows are added and is turned back on, with a refresh, only
        ' after the table is closed.
        Grid1.Redraw = False
        Dim RStatus As Object
        Dim RStr As String
        Dim rPos As Integer

        ' Opens w_file exclusively under an alias, and the following sx_ calls act on this table.
        ' The loop runs while sx_Eof returns 0, and sx_Skip(1) moves forward one record.
        RStatus = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()
        Do While sx_Eof() = 0
            ' The leading tab puts the first value in column 1, leaving the fixed column 0 empty.
            RStr = vbTab
            RStr = RStr & sx_GetString("DATA") & vbTab
            RStr = RStr & sx_GetString("DIARIO") & vbTab
            RStr = RStr & sx_GetString("DOC_INT") & vbTab
            RStr = RStr & sx_GetString("LINHA") & vbTab
            RStr = RStr & sx_GetString("CONTA") & vbTab
            RStr = RStr & sx_GetString("CENTRO_CUS") & vbTab
            RStr = RStr & sx_GetString("MOEDA") & vbTab
            RStr = RStr & sx_GetString("ARRED") & vbTab
            RStr = RStr & sx_GetString("MODO_ARR") & vbTab
            RStr = RStr & sx_GetString("SINAL") & vbTab
            RStr = RStr & sx_GetString("VALOR") & vbTab
            RStr = RStr & sx_GetString("DEB_CRE") & vbTab
            RStr = RStr & sx_GetString("DESCR") & vbTab


            Grid1.AddItem(RStr)
            rPos = sx_Skip(1)
        Loop
        rPos = sx_Close()
        Grid1.Redraw = True
        Grid1.Refresh()
    End Function

    ''' <summary>
    ''' Lists the client and supplier data in two passes that share one grid. Rows from the internal
    ''' table come first and are skipped when sPHC is checked. Rows from the holder table are always
    ''' added after them.
    ''' </summary>
    Public Function Show_Grid1_Cli()
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.ShowCursor = False

        ' Define o new Grid
        xDefineGrid1_Cli()

        Grid1.Redraw = False
        Dim RStatus As Object
        Dim RStr As String
        Dim rPos As Integer

        ' INTERNOS
        If sPHC.Checked = False Then
            ' Each internal record supplies 10 values, which fill the captioned columns 1 to 10 in
            ' order, from I_NREG under Tp to I_FOTO under Foto.
            RStatus = sx_Use(w_fileI, "TempI", OPEN_EXCLUSIVE, SDEFOX)
            sx_GoTop()
            Do While sx_Eof() = 0
                RStr = vbTab
                RStr = RStr & sx_GetString("I_NREG") & vbTab
                RStr = RStr & sx_GetString("I_CODI") & vbTab
                RStr = RStr & sx_GetString("I_CONT") & vbTab
                RStr = RStr & sx_GetString("I_NOME") & vbTab
                RStr = RStr & sx_GetString("I_NOM1") & vbTab
                RStr = RStr & sx_GetString("I_MORA") & vbTab
                RStr = RStr & sx_GetString("I_LOCA") & vbTab
                RStr = RStr & sx_GetString("I_PAIS") & vbTab
                RStr = RStr & sx_GetString("I_POST") & vbTab
                RStr = RStr & sx_GetString("I_FOTO") & vbTab

                Grid1.AddItem(RStr)
                rPos = sx_Skip(1)
            Loop
            ' The internal table is closed before the holder table is opened, so the sx_ calls
            ' that follow read only TempT.
            rPos = sx_Close()
        End If
        ' TITULARES
        RStatus = sx_Use(w_fileT, "TempT", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()
        Do While sx_Eof() = 0
            RStr = vbTab
            RStr = RStr & sx_GetString("T_NREG") & vbTab
            RStr = RStr & sx_GetString("T_CODI") & vbTab
            RStr = RStr & sx_GetString("T_CLI") & vbTab
            RStr = RStr & sx_GetString("T_FOR") & vbTab

            Grid1.AddItem(RStr)
            rPos = sx_Skip(1)
        Loop
        rPos = sx_Close()

        Grid1.Redraw = True
        Grid1.Refresh()
    End Function


#End Region

#Region "VENDAS"

    ''' <summary>
    ''' Lists the sales table using the 8-column layout from xDefineGrid2_Base. It opens the same
    ''' w_file as Show_Grid1_Inv, so at call time w_file must point to a table that has the T_
    ''' fields.
    ''' </summary>
    Public Function Show_Grid3_Inv()
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.ShowCursor = False

        ' Define o new Grid
        xDefineGrid2_Base()

        Grid1.Redraw = False
        Dim RStatus As Object
        Dim RStr As String
        Dim rPos As Integer

        RStatus = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()
        Do While sx_Eof() = 0
            RStr = vbTab
            RStr = RStr & sx_GetString("T_DATE") & vbTab
            RStr = RStr & sx_GetString("T_DOC_TP") & vbTab
            RStr = RStr & sx_GetString("T_NUMBER") & vbTab
            RStr = RStr & sx_GetString("T_CLIENT") & vbTab
            RStr = RStr & sx_GetString("T_LIQ") & vbTab
            RStr = RStr & sx_GetString("T_IVA") & vbTab
            RStr = RStr & sx_GetString("T_TAXA") & vbTab
            RStr = RStr & sx_GetString("T_MERC") & vbTab

            Grid1.AddItem(RStr)
            rPos = sx_Skip(1)
        Loop
        rPos = sx_Close()

        Grid1.Redraw = True
        Grid1.Refresh()
    End Function

#End Region

    ''' <summary>
    ''' Writes "|" into fields F01 through F29 of the current record, in whichever table is selected
    ''' at the time. The caller must already have that table open and positioned on the record to
    ''' change.
    ''' </summary>
    Function xPreencheSeparadores()
        Dim rStr As Object

        rStr = "|"
        sx_PutString("F01", rStr)
        sx_PutString("F02", rStr)
        sx_PutString("F03", rStr)
        sx_PutString("F04", rStr)
        sx_PutString("F05", rStr)
        sx_PutString("F06", rStr)
        sx_PutString("F07", rStr)
        sx_PutString("F08", rStr)
        sx_PutString("F09", rStr)
        sx_PutString("F10", rStr)
        sx_PutString("F11", rStr)
        sx_PutString("F12", rStr)
        sx_PutString("F13", rStr)
        sx_PutString("F14", rStr)
        sx_PutString("F15", rStr)
        sx_PutString("F16", rStr)
        sx_PutString("F17", rStr)
        sx_PutString("F18", rStr)
        sx_PutString("F19", rStr)
        sx_PutString("F20", rStr)
        sx_PutString("F21", rStr)
        sx_PutString("F22", rStr)
        sx_PutString("F23", rStr)
        sx_PutString("F24", rStr)
        sx_PutString("F25", rStr)
        sx_PutString("F26", rStr)
        sx_PutString("F27", rStr)
        sx_PutString("F28", rStr)
        sx_PutString("F29", rStr)
    End Function

    ''' <summary>
    ''' The chosen path goes only into sFicheiro.Text. Cancelling leaves the existing text as it
    ''' was, and the filter accepts .txt and .asc files.
    ''' </summary>
    Private Sub btnFileDialog_Click(sender As Object, e As System.EventArgs) Handles btnFileDialog.Click
        Dim selectFileDialog As New OpenFileDialog()

        selectFileDialog.DefaultExt = "txt"
        selectFileDialog.Filter = "Ficheiros de texto (*.txt,*asc)|*.txt;*.asc"
        selectFileDialog.CheckPathExists = True
        selectFileDialog.CheckFileExists = True
        selectFileDialog.Title = "Seleccione um ficheiro"
        selectFileDialog.InitialDirectory = mDirectory

        If selectFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            sFicheiro.Text = selectFileDialog.FileName
        End If
    End Sub


    ''' <summary>
    ''' Picks the report file and title from the three option buttons. Vendas and Cobranças use the
    ''' same report file and differ only in title. If none is checked, mReport keeps its previous
    ''' value, and that value is what File.Exists then tests.
    ''' </summary>
    Private Sub miPrint_Click_1(sender As System.Object, e As System.EventArgs) Handles miPrint.Click
        ' IMPRESSAO PESQUISA

        If sFacturas.Checked = True Then
            mReport = mPath8 & "CR_PCFXPC.rpt"
            mRepName = "Trasferência para a Contabilidade (Vendas)"
        ElseIf sCobrancas.Checked = True Then
            mReport = mPath8 & "CR_PCFXPC.rpt"
            mRepName = "Trasferência para a Contabilidade (Cobranças)"
        ElseIf sClientes.Checked = True Then
            mReport = mPath8 & "CR_PCFXPC3.rpt"
            mRepName = "Trasferência para a Contabilidade (Cli/For)"
        End If

        If File.Exists(mReport) = True Then
            ' formula
            mFilter = ""
            mSubRep = ""
            mChangeSeq = True
            Using f As New CRPrint
                f.ShowDialog()
            End Using
        Else
            MsgBox("Mapa não definido", MsgBoxStyle.Information)
        End If

    End Sub

    ''' <summary>
    ''' Saves Grid1 to MyDocuments\Exporta_PMR_Facturas.xls and can then open it in Excel. Any
    ''' runtime error, including a failed delete, save or Excel start, jumps to Erro_Excel.
    ''' </summary>
    Private Sub miExcel_Click(sender As System.Object, e As System.EventArgs) Handles miExcel.Click
        On Error GoTo Erro_Excel

        Dim sFile, sTabname As String
        sFile = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        sTabname = Trim("Exporta_PMR_Facturas")
        If sTabname = "" Then sTabname = "Temp"
        sFile = sFile & "\" & sTabname & ".xls"
        ' The file name part, "\Exporta_PMR_Facturas.xls", is 25 characters. This leaves at most
        ' 71 characters for the Documents path, so a 20-character path gives a total of 45 and
        ' passes.
        If Len(sFile) > 96 Then
            MsgBox("Caminho (path) para o ficheiro em Excel não pode exceder 96 Caracteres", MsgBoxStyle.Critical)
            Exit Sub
        End If
        MsgBox("Vai gravar o ficheiro " & sFile, MsgBoxStyle.Information, mSystemName)
        ' Any existing file is deleted first, so the save always produces a fresh workbook.
        If File.Exists(sFile) Then File.Delete(sFile)
        ' IncludeFixedCells also writes the header row and the fixed column 0 to the sheet.
        Grid1.SaveExcel(sFile, sTabname, FileFlags.IncludeFixedCells)
        If MsgBox("Criou o ficheiro. Abre o Excel?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub

        ' Starts a visible Excel instance and opens the saved file in it.
        Dim XL As New Microsoft.Office.Interop.Excel.Application()
        XL.Visible = True
        Dim WB As Microsoft.Office.Interop.Excel.Workbook
        Dim WS As Microsoft.Office.Interop.Excel.Worksheet
        WB = XL.Workbooks.Open(sFile)
        WS = WB.Worksheets(1)
        Exit Sub

' This is reached only through On Error. The normal path leaves at Exit Sub, either after the user
' says No or after the workbook opens.
Erro_Excel:
        MsgBox("Erro de abertura do ficheiro em Excel", MsgBoxStyle.Critical)

    End Sub


End Class
