' Loads a local order table into an editable grid, one row per product, with stock, pending
' orders, suggested quantities and a discounted order value. The form's Load event sets up the
' grid layout, the discount percentage and the table path, creates the table if its .dbf file is
' absent, and then calls xLoadEncVirtual. xLoadEncVirtual reads each record through the sx_ table
' calls, builds each grid row as tab-separated text and adds up the value of selected rows into
' sTotal. mDesct1, mUnit1, mUnit2 and w_file are shared form fields, so w_file and mDesct1 must be
' set before the grid is loaded.
Imports GARTAREL.Lasernet1

Imports System.IO
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Data.OleDb
Imports System.Data
Imports System.Data.DataTable
Imports System.Data.DataSet

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Imports C1.Win.C1FlexGrid
Imports C1.C1Excel
Imports Scripting
Imports Apollo.ApolloAPI

Partial Public Class PCFF50_Gera_Encomenda
    Inherits System.Windows.Forms.Form

    'Sequência seguida [ Load; activate; Enabled ]


    Private Sub PCFF50_Gera_Encomenda_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        dataTable1.Columns.Add("Matricula")
        dataTable1.Columns.Add("Res")
        dataTable1.Columns.Add("Actual")

        ' A row count of 1 keeps only the first row, and the 19 columns match the 18 tab-separated
        ' values plus the leading empty column that xLoadEncVirtual builds.
        Grid1.Rows.Count = 1
        Grid1.Cols.Count = 19
        ' Only column 1 (SEL flag), column 14 (packages to order) and column 15 (unit price)
        ' accept edits, and column 18 holds the table record number and is hidden.
        Grid1.Cols(1).AllowEditing = True
        Grid1.Cols(2).AllowEditing = False
        Grid1.Cols(3).AllowEditing = False
        Grid1.Cols(4).AllowEditing = False
        Grid1.Cols(5).AllowEditing = False
        Grid1.Cols(6).AllowEditing = False
        Grid1.Cols(7).AllowEditing = False
        Grid1.Cols(8).AllowEditing = False
        Grid1.Cols(9).AllowEditing = False
        Grid1.Cols(10).AllowEditing = False
        Grid1.Cols(11).AllowEditing = False
        Grid1.Cols(12).AllowEditing = False
        Grid1.Cols(13).AllowEditing = False
        Grid1.Cols(14).AllowEditing = True
        Grid1.Cols(15).AllowEditing = True
        Grid1.Cols(16).AllowEditing = False
        Grid1.Cols(17).AllowEditing = False
        Grid1.Cols(18).AllowEditing = False
        Grid1.Cols(18).Visible = False
        Grid1.Cols(14).StyleDisplay.BackColor = Color.LightGoldenrodYellow
        Grid1.Cols(15).StyleDisplay.BackColor = Color.LightGoldenrodYellow

        Grid1.SelectionMode = 3
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.ShowCursor = False

        btnCriaEnc.Enabled = False

        NicePanel2.Visible = False
        NicePanel3.Visible = False
        sMapName.Text = "Encomenda Virtual"
        rbTudo.Checked = False
        rbSelected.Checked = True

        '==============================================
        'Percentage de desconto para cálculo do preço de encomenda
        mDesct1 = 8

        '==============================================
        'Cuidado com o codigo do ficheiro paara ducplicar para um teermianl novo ....ver na pasta tEMP\Exps ....

        w_file = Lasernet1.mTempFolder & "T0000F14"

        ' The table path is the temp folder plus a fixed name, and if its .dbf file does not
        ' exist, xCriaFich is called to create it before loading.
        If Not File.Exists(w_file & ".dbf") Then

            xCriaFich()


        End If

        xLoadEncVirtual()


        NicePanel4.Visible = False
    End Sub
    Public Function xLoadEncVirtual()
        '========================================================================================================================
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = True

        Grid1.SelectionMode = 3
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.ShowCursor = False

        ' mLoadingGrid stays True, the grid stays disabled and redraw stays off until all rows are
        ' added, and all three are reset after the loop.
        mLoadingGrid = True
        Grid1.Enabled = False
        Grid1.Redraw = False

        Dim wNumberOfItemsFound
        Dim wTotVal
        Dim wTextRow As String

        wTotVal = 0

        ' The table is opened in exclusive mode and is released by sx_CloseAll once every record
        ' has been read.
        wNumberOfItemsFound = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()
        Do Until sx_Eof()

            Dim wStock
            Dim wToOrder
            Dim wUnit2
            Dim wToValue
            Dim wSel, wEmbala, wEmbala1

            ' Net stock is stock plus supplier orders minus customer orders, for example 100 + 20
            ' - 30 = 90.
            wStock = sx_GetDouble("STOCK") + sx_GetDouble("ENC_FORN") - sx_GetDouble("ENC_CLI")
            wToOrder = sx_GetDouble("CAP") * sx_GetDouble("MIN")
            mUnit1 = sx_GetDouble("UNIT")
            ' Discounted unit price: a UNIT of 10 with mDesct1 at 8 gives wUnit2 0.8 and mUnit2
            ' 9.2, and a QUANT_ENC of 50 then gives wToValue 460.
            wUnit2 = mUnit1 * mDesct1 / 100
            mUnit2 = mUnit1 - wUnit2
            wToValue = sx_GetDouble("QUANT_ENC") * mUnit2
            wSel = sx_GetInteger("SEL")

            ' Package counts divide by CAP only when it is positive, so a zero or negative CAP
            ' shows 0 instead of dividing by zero. For example, SUGERE 36 with CAP 12 gives 3
            ' packages.
            If sx_GetDouble("CAP") > 0 Then
                wEmbala = sx_GetDouble("SUGERE") / sx_GetDouble("CAP")
                wEmbala1 = sx_GetDouble("QUANT_ENC") / sx_GetDouble("CAP")
            Else
                wEmbala = 0
                wEmbala1 = 0

            End If

            ' The row text starts with a tab so the values begin at column 1, and their order must
            ' match the column indices made editable or hidden in the Load event.
            wTextRow = vbTab

            wTextRow = wTextRow & wSel & vbTab
            wTextRow = wTextRow & sx_GetString("PRODUTO") & vbTab
            wTextRow = wTextRow & sx_GetString("NOME") & vbTab
            wTextRow = wTextRow & sx_GetString("EMBALA") & vbTab
            wTextRow = wTextRow & Format(sx_GetDouble("CAP"), "###,##0") & vbTab
            wTextRow = wTextRow & Format(sx_GetDouble("MIN"), "###,##0") & vbTab
            wTextRow = wTextRow & Format(wToOrder, "###,##0") & vbTab   'Necessidade por encomendar
            wTextRow = wTextRow & Format(sx_GetDouble("STOCK"), "###,##0") & vbTab
            wTextRow = wTextRow & Format(sx_GetDouble("ENC_FORN"), "###,##0") & vbTab
            wTextRow = wTextRow & Format(sx_GetDouble("ENC_CLI"), "###,##0") & vbTab
            wTextRow = wTextRow & Format(wStock, "###,##0") & vbTab
            wTextRow = wTextRow & Format(sx_GetDouble("SUGERE"), "###,##0") & vbTab
            wTextRow = wTextRow & Format(wEmbala, "##0") & vbTab
            wTextRow = wTextRow & Format(wEmbala1, "##0") & vbTab
            wTextRow = wTextRow & Format(mUnit1, "###,##0.00000") & vbTab
            wTextRow = wTextRow & Format(mDesct1, "0.0") & vbTab
            wTextRow = wTextRow & Format(wToValue, "###,##0.00") & vbTab

            ' The record number goes last, into hidden column 18.
            wTextRow = wTextRow & (sx_RecNo())

            ' Only records with SEL equal to 1 count towards the total shown in sTotal.
            If wSel = 1 Then
                wTotVal = wTotVal + wToValue
            End If

            Grid1.AddItem(wTextRow)

            sx_Skip(1)


        Loop
        sx_CloseAll()

        wTextRow = ""
        Grid1.Enabled = True
        Grid1.Redraw = True
        Grid1.Refresh()
        mLoadingGrid = False

        ' When at least one data row was loaded, the grid gets a visible focus style and receives
        ' focus, and a Tab keystroke is sent to it.
        If Grid1.Rows.Count > 1 Then

            Grid1.SelectionMode = 3
            Grid1.HighLight = HighLightEnum.Always  'Keep highlight color when focus disapears
            Grid1.FocusRect = FocusRectEnum.Heavy   'Grid2.FocusRect=3 = Heavy Focus Rectangle            
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            '----------------------------------------------------------
            Grid1.Focus()
            SendKeys.Send("{TAB}")
            Dim x = Grid1.GetData(1, Grid1.Cols.Count - 1)

        End If

        sTotal.Text = Format(wTotVal, "###,###,##0.00")
        ' btnCriaEnc, which is disabled in the Load event, is enabled once a load has run.
        Me.btnCriaEnc.Enabled = True


        Return Nothing
    End Function

    Private Sub btnAnalise_Click(sender As Object, e As EventArgs) Handles btnAnalise.Click
        ' The form is repainted before xAnaliseNecessidades starts.
        Me.Refresh()
        xAnaliseNecessidades() ' Faz uma função análise de todas as necessidades por produto e para as várias materias primas


    End Sub

    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        ' Dispose closes the form and releases its resources.
        Me.Dispose()
    End Sub

End Class
