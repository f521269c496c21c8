' Sets up a sales-totals form that shows one client's figures, or all clients' figures, in three
' grid tables and a chart. On load it fills the client list from NORVALIA and builds the table
' columns. Unless the form opens in "All" mode, it then loads the client at record mPointerP2 and
' calculates its figures, and finally draws the chart. The Previous and Next buttons move
' mPointerP2 through NORVALIA in NORVALIA2 order and repeat the load, calculate and draw steps.
' Each routine opens NORVALIA with XUSE and closes it before the next routine reopens it.
Imports VB = Microsoft.VisualBasic
#Region " Imports "
Imports System.Data
Imports System.Data.SqlClient
Imports VB6 = Microsoft.VisualBasic.Compatibility
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports System.IO
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinTabControl
Imports System.Data.OleDb
Imports Apollo.ApolloAPI
#End Region

Partial Public Class PCFGRA_162_Totais_de_Vendas

    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Variables "

    'mAnos

#End Region

#Region "Seccao de Codigo OnLoad"

    ''' <summary>
    ''' Runs once when the form opens. The table columns must exist before any calculation or chart
    ''' call fills them.
    ''' </summary>
    Private Sub PCFGRA_162_Totais_de_Vendas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        mMask = "c"

        ' Fills the client list from NORVALIA in NORVALIA1 order, then closes the table.
        Me.sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        Do While sx_Eof = False
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()

        'Definir Tabelas de Dados da Grelha
        xDefineTables()

        ' An mFunction of "All" opens the form for all clients: navigation is disabled and
        ' mFunction is reset to "". Any other value loads the client at mPointerP2 and runs
        ' xCalcFaturas, and xLoadClientData leaves mFunction as "Cli".
        Select Case mFunction
            Case "All"
                btnNext.Enabled = False
                btnPrev.Enabled = False
                mFunction = ""
            Case Else
                ' Unchecking raises sTodos_CheckedChanged only if the box was checked, and that
                ' handler then reloads the client as well.
                sTodos.Checked = False
                Call xLoadClientData(Nothing)
                Call xCalcFaturas()
        End Select

        ' The chart is initialised once here and only redrawn by later xShowGraph calls.
        Call xInitializeGraph()
        Call xShowGraph()

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        sMapType.CheckedIndex = 0

        ' These hold the current year and the two before it as strings. They are assigned only
        ' after the first calculation and chart drawing above have run.
        mAnoA = DateTime.Today.Year.ToString
        mAnoB = (DateTime.Today.Year - 1).ToString
        mAnoC = (DateTime.Today.Year - 2).ToString

        If mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

        ' When opRent is "S", the map type stays at its first choice, set just above.
        If opRent = "S" Then
            sMapType.Enabled = False
        End If

    End Sub


#End Region

#Region "Seccao Retorna, Todos e CheckBox"

    Private Sub btnRetorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetorna.Click
        ' Disabling the button first stops a second click while the form is being disposed.
        btnRetorna.Enabled = False
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Switches between all-clients mode and single-client mode. Both directions clear sProject.
    ''' </summary>
    Private Sub sTodos_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sTodos.CheckedChanged
        If sTodos.Checked = True Then
            btnNext.Enabled = False
            btnPrev.Enabled = False
            mFunction = "All"
            ' Blanks the client code with eight spaces before hiding the client controls.
            Me.sCliCode.Text = Space(8)
            Me.sCliCode.Refresh()
            Me.sCliCode.Visible = False
            Me.lCli.Visible = False
            Me.CliControl.Visible = False
        Else
            ' Returning to single-client mode reloads the client at mPointerP2. This handler does
            ' not recalculate or redraw.
            btnNext.Enabled = True
            btnPrev.Enabled = True
            mFunction = "Cli"
            Call xLoadClientData(Nothing)
            Me.sCliCode.Visible = True
            Me.lCli.Visible = True
            Me.CliControl.Visible = True
        End If
        sProject.Checked = False
    End Sub

#End Region

#Region "Seccao de Navegação - Botão Anterior"

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        XUSE(fNORVALIA, "SHARE")
        ' Uses NORVALIA2 order, which can differ from the NORVALIA1 order used for the drop-down
        ' list.
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' Positioning by the saved record number first makes the step of -1 start from the client
        ' on screen, in NORVALIA2 order.
        sx_Go(mPointerP2)
        sx_Skip(-1)
        ' On the first record, the step of -1 hits Bof. The table is closed and mPointerP2 is left
        ' unchanged, so the screen keeps the current client.
        If sx_Bof() Then
            sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The new position is saved before closing, because xLoadClientData reopens the table and
        ' positions it by mPointerP2.
        mPointerP2 = sx_RecNo()
        sx_Close()
        Call xLoadClientData(Nothing)
        Call xCalcFaturas()

        'Populacao do Grafico
        Call xShowGraph()

    End Sub

#End Region

#Region "Seccao de Navegação - Botão Seguinte"

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' Starts from the client on screen, so the step of +1 moves to the next client in
        ' NORVALIA2 order.
        sx_Go(mPointerP2)
        sx_Skip(1)

        ' Past the last record, Eof ends the move with mPointerP2 unchanged.
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If

        mPointerP2 = sx_RecNo()
        sx_Close()
        Call xLoadClientData(Nothing)
        Call xCalcFaturas()

        'Populacao do Grafico
        Call xShowGraph()

    End Sub

#End Region

#Region "Seccao de Código Botão Copy"

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click

        ' The chart is rendered to an in-memory BMP, and a Bitmap built from that stream is what
        ' goes onto the clipboard.
        Dim MyStream As System.IO.MemoryStream = New System.IO.MemoryStream
        Chart1.SaveAsImage(MyStream, System.Drawing.Imaging.ImageFormat.Bmp)
        Clipboard.SetDataObject(New Bitmap(MyStream))

    End Sub

#End Region

#Region "Seccao de Codigo para Load do Design"

    ''' <summary>
    ''' Builds the column layouts of the three grid tables: a year label plus twelve monthly values,
    ''' a year label plus four quarters, and a year label plus one total. Every call adds new
    ''' columns with the same names, so it must run only once per form instance.
    ''' </summary>
    Function xDefineTables()

        'como creating two data objects

        Dim vColumn1 As DataColumn = New DataColumn("AnoT1", Type.GetType("System.String"))
        Dim vColumn2 As DataColumn = New DataColumn("Jan", Type.GetType("System.Double"))
        Dim vColumn3 As DataColumn = New DataColumn("Fev", Type.GetType("System.Double"))
        Dim vColumn4 As DataColumn = New DataColumn("Mar", Type.GetType("System.Double"))
        Dim vColumn5 As DataColumn = New DataColumn("Abr", Type.GetType("System.Double"))
        Dim vColumn6 As DataColumn = New DataColumn("Mai", Type.GetType("System.Double"))
        Dim vColumn7 As DataColumn = New DataColumn("Jun", Type.GetType("System.Double"))
        Dim vColumn8 As DataColumn = New DataColumn("Jul", Type.GetType("System.Double"))
        Dim vColumn9 As DataColumn = New DataColumn("Ago", Type.GetType("System.Double"))
        Dim vColumn10 As DataColumn = New DataColumn("Set", Type.GetType("System.Double"))
        Dim vColumn11 As DataColumn = New DataColumn("Out", Type.GetType("System.Double"))
        Dim vColumn12 As DataColumn = New DataColumn("Nov", Type.GetType("System.Double"))
        Dim vColumn13 As DataColumn = New DataColumn("Dez", Type.GetType("System.Double"))

        Dim vColumn14 As DataColumn = New DataColumn("AnoT2", Type.GetType("System.String"))
        Dim vColumn15 As DataColumn = New DataColumn("Tr1", Type.GetType("System.Double"))
        Dim vColumn16 As DataColumn = New DataColumn("Tr2", Type.GetType("System.Double"))
        Dim vColumn17 As DataColumn = New DataColumn("Tr3", Type.GetType("System.Double"))
        Dim vColumn18 As DataColumn = New DataColumn("Tr4", Type.GetType("System.Double"))

        Dim vColumn19 As DataColumn = New DataColumn("AnoT3", Type.GetType("System.String"))
        Dim vColumn20 As DataColumn = New DataColumn("Tot", Type.GetType("System.Double"))

        ' attach this column to the the table object

        DataTable1.Columns.Add(vColumn1)
        DataTable1.Columns.Add(vColumn2)
        DataTable1.Columns.Add(vColumn3)
        DataTable1.Columns.Add(vColumn4)
        DataTable1.Columns.Add(vColumn5)
        DataTable1.Columns.Add(vColumn6)
        DataTable1.Columns.Add(vColumn7)
        DataTable1.Columns.Add(vColumn8)
        DataTable1.Columns.Add(vColumn9)
        DataTable1.Columns.Add(vColumn10)
        DataTable1.Columns.Add(vColumn11)
        DataTable1.Columns.Add(vColumn12)
        DataTable1.Columns.Add(vColumn13)

        ' The quarterly columns go in DataTable2 and the total goes in DataTable3, each with its
        ' own string label column.
        DataTable2.Columns.Add(vColumn14)
        DataTable2.Columns.Add(vColumn15)
        DataTable2.Columns.Add(vColumn16)
        DataTable2.Columns.Add(vColumn17)
        DataTable2.Columns.Add(vColumn18)

        DataTable3.Columns.Add(vColumn19)
        DataTable3.Columns.Add(vColumn20)

    End Function

#End Region

#Region "Seccao de Código de Carregamento - xLoadClientData"

    ''' <summary>
    ''' Reads the NORVALIA record at mPointerP2 into mCliCode and mCliName and shows the code in the
    ''' client box. Callers must set mPointerP2 first.
    ''' </summary>
    Function xLoadClientData(ByVal mPointer2)

        XUSE(fNORVALIA, "SHARE")
        ' Moves straight to a record number, so no index order is needed here.
        sx_Go(mPointerP2)

        'Initialize other variables
        mCliCode = sx_GetString("C_CLIENT")
        mCliName = sx_GetString("C_NAME")

        sx_Close()

        ' Forces single-client mode even when the form was opened with another mode.
        mFunction = "Cli"

        'populate Code Lookups
        Me.sCliCode.Text = mCliCode

    End Function

#End Region

End Class
