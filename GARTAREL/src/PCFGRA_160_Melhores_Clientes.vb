' Shows the ten best clients by sales or by profit for a date range as a chart, and can send the
' ranking to a printed report. btnCalcula_Click recreates a temporary table, and xExtraiDados
' scans movement records in the range, adds up each client's discounted sale value and profit in
' that table, and then ranks the rows. xPrepValues reads the ten highest rows of the chosen tag
' into the form's arrays, and xShowGraph styles the chart and binds those arrays. The temporary
' table is the shared state: every redraw, including popup-menu and map-type changes, rereads it
' through xPrepValues before calling xShowGraph. xShowGraph depends on the titles that
' xInitializeGraph adds, and mouse drags and tooltips then act on the drawn chart.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System.IO
Imports System.Drawing
Imports Dundas.Charting.WinControl
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports Apollo.ApolloAPI

Public Class PCFGRA_160_Melhores_Clientes
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Display options set from the popup menu. xShowGraph maps each string to a chart type, border
    ''' skin, template file, 3D flag, value labels or legend. The strings must match the literals
    ''' tested there; an unmatched value is shown in a message box instead.
    ''' </summary>
    Dim mGraphType As String = "Barras"
    Dim mFrame As String = "Quadrado"
    Dim mTemplate As String = "Vendas1.xml"
    Dim m3D As Boolean = True
    Dim mLabels As Boolean = False
    Dim mLegendas As Boolean = False
    Dim mPal As String = "Azul"
    ''' <summary>
    ''' Ten slots, where index 0 is the best client. xCliente holds the codes used as X-axis labels,
    ''' tCliente the names used in tooltips, xValor and xLucro the sale and profit totals, and xTips
    ''' the tooltip text built from them for the current map type.
    ''' </summary>
    Dim xCliente(9) As String
    Dim tCliente(9) As String
    Dim xValor(9) As Double
    Dim xLucro(9) As Double
    Dim xTips(9) As String
    ''' <summary>
    ''' Base colour for each of the ten chart points, set in xInitializeGraph. xShowGraph and the
    ''' tooltip handler both reapply them, so a point highlighted earlier returns to its own colour.
    ''' </summary>
    Dim mCor0 As Color
    Dim mCor1 As Color
    Dim mCor2 As Color
    Dim mCor3 As Color
    Dim mCor4 As Color
    Dim mCor5 As Color
    Dim mCor6 As Color
    Dim mCor7 As Color
    Dim mCor8 As Color
    Dim mCor9 As Color
    ''' <summary>
    ''' Base path of the temporary table without extension; xCriaTempFile adds .DBF and .CDX to it.
    ''' btnCalcula_Click rebuilds the same path before each calculation.
    ''' </summary>
    Dim w_file As String = Lasernet1.mTempFolder & "T" & "0000BST"
    ''' <summary>
    ''' Drag state for rotating the 3D view. It holds the point where the mouse went down (Empty
    ''' when no drag is in progress) and the chart angles at that moment. Each MouseMove therefore
    ''' computes the rotation from the start of the drag instead of adding to the previous move.
    ''' </summary>
    Dim mouseDownPoint As Point = Point.Empty
    Dim origYAngle As Integer = 0
    Dim origXAngle As Integer = 0
    ''' <summary>
    ''' Set after a calculation has run; until then, changing sMapType does not redraw.
    ''' </summary>
    Dim mCalcDone As Boolean = False

    ''' <summary>
    ''' Fills the family and type pick lists by walking each table in tag order, adding one grid row
    ''' per record with code and name columns. w_ind is the row index, so it must restart at 0 for
    ''' each list.
    ''' </summary>
    Private Sub PCFGRA_160_Melhores_Clientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim w_ind As Object

        Call xUse(fPCFFAM, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFam.MaxVisible = 8
        Call sx_GoTop()
        w_ind = 0
        Do While sx_Eof() = 0
            sFam.AddRow()
            sFam.ItemText(w_ind, 0) = sx_GetString("F_CODE")
            sFam.ItemText(w_ind, 1) = sx_GetString("F_NAME")
            w_ind += 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()

        Call xUse(fPCFTIP, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFTIP1"))
        sTypes.MaxVisible = 8
        Call sx_GoTop()
        w_ind = 0
        Do While sx_Eof() = 0
            sTypes.AddRow()
            sTypes.ItemText(w_ind, 0) = sx_GetString("T_CODE")
            sTypes.ItemText(w_ind, 1) = sx_GetString("T_NAME")
            w_ind += 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()

        ' The default range runs from the first day of the current year to today. Map type 0 means
        ' sales and any other index means profit, everywhere in the form.
        sDateFrom.Value = DateSerial(Today.Year, 1, 1)
        sDateTo.Value = Today
        sMapType.CheckedIndex = 0

        ' The order matters. xCriaTempFile must create w_file before xPrepValues opens it, and
        ' xInitializeGraph must add the three titles before xShowGraph writes the text of title 2.
        ' Printing stays disabled until btnCalcula_Click has filled the table.
        Call xInit10Best()
        Call xCriaTempFile(w_file)
        Call xPrepValues()
        Call xInitializeGraph()
        Call xShowGraph()
        btnPrint.Enabled = False
        lExtract.Visible = False
        UltraProgressBar1.Visible = False
        If Lasernet1.mSmallScreen Then
            Me.WindowState = FormWindowState.Maximized
        End If
        ' When opRent is "S" the user cannot switch to the profit map; xExtraiDados applies the
        ' same rule each time it re-enables the control.
        If opRent = "S" Then
            sMapType.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Closes the form by disposing it; the temporary files stay on disk.
    ''' </summary>
    Private Sub btnRetorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetorna.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the ten slots with placeholder codes, names and descending sale values; xLucro is left
    ''' unchanged.
    ''' </summary>
    Function xInit10Best()
        Dim w_ind As Object

        xCliente(0) = "Cli 1"
        xCliente(1) = "Cli 2"
        xCliente(2) = "Cli 3"
        xCliente(3) = "Cli 4"
        xCliente(4) = "Cli 5"
        xCliente(5) = "Cli 6"
        xCliente(6) = "Cli 7"
        xCliente(7) = "Cli 8"
        xCliente(8) = "Cli 9"
        xCliente(9) = "Cli 10"

        tCliente(0) = "Cliente 1"
        tCliente(1) = "Cliente 2"
        tCliente(2) = "Cliente 3"
        tCliente(3) = "Cliente 4"
        tCliente(4) = "Cliente 5"
        tCliente(5) = "Cliente 6"
        tCliente(6) = "Cliente 7"
        tCliente(7) = "Cliente 8"
        tCliente(8) = "Cliente 9"
        tCliente(9) = "Cliente 10"


        xValor(0) = 32345
        xValor(1) = 26781
        xValor(2) = 22222
        xValor(3) = 19000
        xValor(4) = 16778
        xValor(5) = 14234
        xValor(6) = 12333
        xValor(7) = 11100
        xValor(8) = 9800
        xValor(9) = 5122
    End Function

    ''' <summary>
    ''' Builds the fixed chart setup: the selected template, title 0 (company name), title 1
    ''' (footer, bottom right) and title 2 (bottom centre, its text set per map type in xShowGraph),
    ''' plus axis fonts and formats, column sizes and the ten point colours.
    ''' </summary>
    Function xInitializeGraph()
        Chart1.LoadTemplate(Lasernet1.mPath9 & mTemplate)

        Chart1.Titles.Clear()
        Chart1.Titles.Add(0)
        Chart1.Titles(0).Text = mCompany
        Chart1.Titles(0).Font = New Font("Arial", 12, FontStyle.Bold)
        Chart1.Titles(0).Color = Color.Navy

        Chart1.Titles.Add(1)
        Chart1.Titles(1).Text = "Sistema Lasernet para Windows"
        Chart1.Titles(1).Font = New Font("Arial", 8, FontStyle.Bold)
        Chart1.Titles(1).Color = Color.Black
        Chart1.Titles(1).Docking = Docking.Bottom
        Chart1.Titles(1).Alignment = ContentAlignment.BottomRight

        Chart1.Titles.Add(2)
        Chart1.Titles(2).Font = new Font("Arial", 16, FontStyle.Bold)
        Chart1.Titles(2).Docking = Docking.Bottom
        Chart1.Titles(2).Alignment = ContentAlignment.BottomCenter

        Chart1.ChartAreas("Default").AxisX.TitleFont = New Font("Times New Roman", 10, FontStyle.Bold)
        Chart1.ChartAreas("Default").AxisX.TitleColor = Color.Navy
        Chart1.ChartAreas("Default").AxisX.LabelStyle.Enabled = True
        Chart1.ChartAreas("Default").AxisX.LabelsAutoFit = False
        Chart1.ChartAreas("Default").AxisX.LabelStyle.ShowEndLabels = True
        Chart1.ChartAreas("Default").AxisX.LabelStyle.Font = New Font("Arial", 8)

        ' An interval of 1 forces a label for every client rather than letting the axis skip some.
        ' With LabelsAutoFit off, the labels keep the fixed font and the 90-degree angle.
        Chart1.ChartAreas("Default").AxisX.Interval = 1

        Chart1.ChartAreas("Default").AxisX.LabelStyle.FontAngle = 90

        Chart1.ChartAreas("Default").AxisY.LabelStyle.Font = New Font("Arial", 8)
        ' C0 formats the axis values as currency with no decimal places, using the current
        ' culture.
        Chart1.ChartAreas("Default").AxisY.LabelStyle.Format = "C0"

        ' Adjust Column Style
        ' ----------------------------------------------
        Chart1.Series("Vendas")("PixelPointWidth") = "30"
        Chart1.Series("Vendas")("PixelPointDepth") = "25"
        Chart1.Series("Vendas")("PixelPointGapDepth") = "60"

        ' Set the Wall Width
        CType(Chart1.ChartAreas("Default"), ChartArea3D).Area3DStyle.WallWidth = (15)

        Chart1.ChartAreas("Default").AxisX.Interval = 1

        mCor0 = Color.RosyBrown
        mCor1 = Color.Khaki
        mCor2 = Color.DarkSeaGreen
        mCor3 = Color.Chocolate
        mCor4 = Color.Firebrick
        mCor5 = Color.Olive
        mCor6 = Color.Tan
        mCor7 = Color.Beige
        mCor8 = Color.SaddleBrown
        mCor9 = Color.Sienna

        ' Enable anti-aliasing
        Chart1.AntiAliasing = AntiAliasing.All
        Chart1.TextAntiAliasingQuality = TextAntiAliasingQuality.High

    End Function

    ''' <summary>
    ''' Reads the top ten rows of the temporary table into the arrays. The table is opened
    ''' exclusively, so it must not be open in another work area, and it is closed again before
    ''' returning. TmpCdx2 ranks by VALOR and TmpCdx3 by LUCRO, picked by the current map type.
    ''' </summary>
    Function xPrepValues()
        Dim w_ok As Object
        Dim w_maxi As Object
        Dim w_mini As Object
        Dim w_ind As Object

        w_ok = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        If sMapType.CheckedIndex = 0 Then
            Call sx_SetOrder(sx_TagArea("TmpCdx2"))
        Else
            Call sx_SetOrder(sx_TagArea("TmpCdx3"))
        End If
        ' The tags on VALOR and LUCRO are ascending. Starting at the bottom and stepping back
        ' gives the ten highest rows, so index 0 holds the best client; with fewer than ten
        ' clients the slots past the top stay empty.
        Call sx_GoBottom()

        For w_ind = 0 To 9
            ' Once Bof is reached it stays true, so every later slot is blanked as well. For
            ' example, with four clients, slots 0-3 get the highest to the fourth highest, and
            ' slots 4-9 get an empty code and name with zero values; they are still drawn as
            ' points.
            If sx_Bof() Then xCliente(w_ind) = "" : tCliente(w_ind) = "" : xValor(w_ind) = 0 : xLucro(w_ind) = 0 : Continue For
            xCliente(w_ind) = sx_GetString("CLIENTE")
            tCliente(w_ind) = sx_GetString("NOME")
            xValor(w_ind) = sx_GetDouble("VALOR")
            xLucro(w_ind) = sx_GetDouble("LUCRO")
            Call sx_Skip(-1)
        Next
        Call sx_Close()
    End Function

    ''' <summary>
    ''' Redraws from the arrays. It reloads the template, applies the legend, label, 3D, chart-type
    ''' and frame options, scales the Y axis, builds the tooltips, binds the ten points and
    ''' recolours them. It expects Titles(2) to exist, so xInitializeGraph must have run first.
    ''' </summary>
    Function xShowGraph()


        Chart1.LoadTemplate(Lasernet1.mPath9 & mTemplate)

        If mLegendas Then
            Chart1.Legends("Default").Enabled = True
        Else
            Chart1.Legends("Default").Enabled = False
        End If


        ' The title includes the dates as they appear in the two date controls.
        If sMapType.CheckedIndex = 0 Then
            Chart1.Titles(2).Text = "10 Melhores Clientes em Vendas para o período " & sDateFrom.Text & " até " & sDateTo.Text
        Else
            Chart1.Titles(2).Text = "10 Melhores Clientes em Lucro para o período " & sDateFrom.Text & " até " & sDateTo.Text
        End If

        If mLabels Then
            Chart1.Series("Vendas").LabelFormat = "###,###"
            Chart1.Series("Vendas").FontAngle = -45
            Chart1.Series("Vendas").ShowLabelAsValue = True
        Else
            Chart1.Series("Vendas").ShowLabelAsValue = False
        End If

        If m3D Then
            CType(Chart1.ChartAreas("Default"), ChartArea3D).Area3DStyle.Enable3D = True
        Else
            CType(Chart1.ChartAreas("Default"), ChartArea3D).Area3DStyle.Enable3D = False
        End If


        If mGraphType = "Barras" Then
            Chart1.Series("Vendas").Type = SeriesChartType.Column
            Chart1.Series("Vendas")("DrawingStyle") = "Default"
        Else
            ' Cylinder turns 3D on even when m3D is False, without changing m3D, so choosing
            ' Barras again returns to a flat chart.
            If mGraphType = "Cilindro" Then
                If m3D = False Then
                    CType(Chart1.ChartAreas("Default"), ChartArea3D).Area3DStyle.Enable3D = True
                End If
                Chart1.Series("Vendas").Type = SeriesChartType.Column
                Chart1.Series("Vendas")("DrawingStyle") = "Cylinder"
            Else
                If mGraphType = "Linha" Then
                    Chart1.Series("Vendas").Type = SeriesChartType.Line
                Else
                    If mGraphType = "Area" Then
                        Chart1.Series("Vendas").Type = SeriesChartType.Area
                    Else
                        If mGraphType = "Curva" Then
                            Chart1.Series("Vendas").Type = SeriesChartType.Spline
                        Else
                            If mGraphType = "Circular" Then
                                Chart1.Series("Vendas").Type = SeriesChartType.Pie
                            Else
                                ' For any other mGraphType the series type is not set in this
                                ' call, and the value is shown in a message box.
                                MsgBox(mGraphType)
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' Frame names map to border skins; Quadrado is the value used at startup.
        If mFrame = "Emboss" Then
            Chart1.BorderSkin.SkinStyle = BorderSkinStyle.Emboss
        Else
            If mFrame = "Destacado" Then
                Chart1.BorderSkin.SkinStyle = BorderSkinStyle.Raised
            Else
                If mFrame = "Cavado" Then
                    Chart1.BorderSkin.SkinStyle = BorderSkinStyle.Sunken
                Else
                    If mFrame = "Arredondado" Then
                        Chart1.BorderSkin.SkinStyle = BorderSkinStyle.FrameTitle5
                    Else
                        If mFrame = "Quadrado" Then
                            Chart1.BorderSkin.SkinStyle = BorderSkinStyle.FrameTitle3
                        Else
                            If mFrame = "ArredondadoInt" Then
                                Chart1.BorderSkin.SkinStyle = BorderSkinStyle.FrameTitle4
                            Else
                                MsgBox(mFrame)
                            End If
                        End If
                    End If
                End If
            End If
        End If

        Dim w_maxi As Object
        Dim w_mini As Object
        Dim w_ind As Integer

        ' The minimum starts at 0 and can only move down, so the axis always includes zero; only
        ' negative totals, which type C documents can produce, lower it. The maximum also starts
        ' at 0, so negative totals never raise it.
        w_mini = 0
        w_maxi = 0
        For w_ind = 0 To 9
            If sMapType.CheckedIndex = 0 Then
                If xValor(w_ind) > w_maxi Then
                    w_maxi = xValor(w_ind)
                End If
                If xValor(w_ind) < w_mini Then
                    w_mini = xValor(w_ind)
                End If
            Else
                If xLucro(w_ind) > w_maxi Then
                    w_maxi = xLucro(w_ind)
                End If
                If xLucro(w_ind) < w_mini Then
                    w_mini = xLucro(w_ind)
                End If
            End If
        Next

        ' Tooltip text for each slot: the client name, a line break, then the total for the
        ' current map type with thousands grouping (using the current culture's separator), no
        ' decimals and a euro sign.
        If sMapType.CheckedIndex = 0 Then
            xTips(0) = tCliente(0) & vbNewLine & Format(xValor(0), "###,###,###") & " €"
            xTips(1) = tCliente(1) & vbNewLine & Format(xValor(1), "###,###,###") & " €"
            xTips(2) = tCliente(2) & vbNewLine & Format(xValor(2), "###,###,###") & " €"
            xTips(3) = tCliente(3) & vbNewLine & Format(xValor(3), "###,###,###") & " €"
            xTips(4) = tCliente(4) & vbNewLine & Format(xValor(4), "###,###,###") & " €"
            xTips(5) = tCliente(5) & vbNewLine & Format(xValor(5), "###,###,###") & " €"
            xTips(6) = tCliente(6) & vbNewLine & Format(xValor(6), "###,###,###") & " €"
            xTips(7) = tCliente(7) & vbNewLine & Format(xValor(7), "###,###,###") & " €"
            xTips(8) = tCliente(8) & vbNewLine & Format(xValor(8), "###,###,###") & " €"
            xTips(9) = tCliente(9) & vbNewLine & Format(xValor(9), "###,###,###") & " €"
        Else
            xTips(0) = tCliente(0) & vbNewLine & Format(xLucro(0), "###,###,###") & " €"
            xTips(1) = tCliente(1) & vbNewLine & Format(xLucro(1), "###,###,###") & " €"
            xTips(2) = tCliente(2) & vbNewLine & Format(xLucro(2), "###,###,###") & " €"
            xTips(3) = tCliente(3) & vbNewLine & Format(xLucro(3), "###,###,###") & " €"
            xTips(4) = tCliente(4) & vbNewLine & Format(xLucro(4), "###,###,###") & " €"
            xTips(5) = tCliente(5) & vbNewLine & Format(xLucro(5), "###,###,###") & " €"
            xTips(6) = tCliente(6) & vbNewLine & Format(xLucro(6), "###,###,###") & " €"
            xTips(7) = tCliente(7) & vbNewLine & Format(xLucro(7), "###,###,###") & " €"
            xTips(8) = tCliente(8) & vbNewLine & Format(xLucro(8), "###,###,###") & " €"
            xTips(9) = tCliente(9) & vbNewLine & Format(xLucro(9), "###,###,###") & " €"
        End If

        ' Adds 10% headroom above the largest bar, truncated by Int; for example, a top value of
        ' 32345 gives Int(35579.5) = 35579. A maximum of 0 (no positive total) falls back to 10000
        ' so the axis still has a range.
        If w_maxi = 0 Then
            w_maxi = 10000
        Else
            w_maxi = Int(w_maxi * 1.1)
        End If

        CType(Chart1.ChartAreas("Default").AxisY, AxisScale).Minimum = w_mini
        CType(Chart1.ChartAreas("Default").AxisY, AxisScale).Maximum = w_maxi

        ' The codes become the X values, so each axis label is a client code and empty slots get
        ' blank labels.
        Dim xcli() As String = {xCliente(0), xCliente(1), xCliente(2), xCliente(3), _
                                xCliente(4), xCliente(5), xCliente(6), xCliente(7), _
                                xCliente(8), xCliente(9)}
        Dim tcli() As String = {tCliente(0), tCliente(1), tCliente(2), tCliente(3), _
                                tCliente(4), tCliente(5), tCliente(6), tCliente(7), _
                                tCliente(8), tCliente(9)}
        If sMapType.CheckedIndex = 0 Then
            ' DataBindXY takes one enumerable per Y value. Wrapping the Double array in a
            ' one-element array binds it as the single Y value, pairing xValor(i) or xLucro(i)
            ' with xcli(i).
            Chart1.Series("Vendas").Points.DataBindXY(xcli, New System.Collections.IEnumerable() {xValor})
        Else
            Chart1.Series("Vendas").Points.DataBindXY(xcli, New System.Collections.IEnumerable() {xLucro})
        End If


        ' Binding always yields ten points because the arrays always hold ten entries, so indices
        ' 0-9 exist. The colours are set after binding, on the points the binding produced.
        Chart1.Series("Vendas").Points(0).Color = mCor0
        Chart1.Series("Vendas").Points(1).Color = mCor1
        Chart1.Series("Vendas").Points(2).Color = mCor2
        Chart1.Series("Vendas").Points(3).Color = mCor3
        Chart1.Series("Vendas").Points(4).Color = mCor4
        Chart1.Series("Vendas").Points(5).Color = mCor5
        Chart1.Series("Vendas").Points(6).Color = mCor6
        Chart1.Series("Vendas").Points(7).Color = mCor7
        Chart1.Series("Vendas").Points(8).Color = mCor8
        Chart1.Series("Vendas").Points(9).Color = mCor9

        ' Uses a smaller axis font than the 8-point one set in xInitializeGraph, applied after the
        ' template has been reloaded.
        Chart1.ChartAreas("Default").AxisX.LabelStyle.FontAngle = 90
        Chart1.ChartAreas("Default").AxisX.LabelStyle.Font = New Font("Arial", 6)

        Chart1.DataBind()
        Chart1.Refresh()

    End Function

    ''' <summary>
    ''' Runs a full recalculation. Recreating the temporary file discards the totals of the previous
    ''' run, xExtraiDados refills and ranks the table, and the read and draw steps show the result.
    ''' Setting mCalcDone lets later map-type changes redraw from this table without extracting
    ''' again.
    ''' </summary>
    Private Sub btnCalcula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcula.Click
        Me.Cursor = Cursors.WaitCursor
        w_file = Lasernet1.mTempFolder & "T" & "0000BST"
        Call xCriaTempFile(w_file)
        Call xExtraiDados()
        Call xPrepValues()
        Call xShowGraph()
        Me.Cursor = Cursors.Default

        btnPrint.Enabled = True
        mCalcDone = True
    End Sub

    ''' <summary>
    ''' Creates an empty temporary table and its compound index; the ByRef parameter hides the form
    ''' field of the same name. The old .DBF and .CDX files are deleted first. File.Delete does not
    ''' throw when a file is absent, but it does throw when the file is still in use.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim mIDXFile As String
        Dim w_conta As Object

        File.Delete(w_file & ".DBF")
        mIDXFile = w_file & ".CDX"
        File.Delete(mIDXFile)

        ' CLIENTE is the grouping and seek key, VALOR and LUCRO hold the running totals with 2
        ' decimals, and SEQ1 and SEQ2 receive the sales and profit ranks after extraction.
        w_conta = sx_CreateNew((w_file & ".DBF"), "Tmp", SDEFOX, 6)
        Call sx_CreateField("CLIENTE", "C", 8, 0)
        Call sx_CreateField("NOME", "C", 40, 0)
        Call sx_CreateField("VALOR", "N", 18, 2)
        Call sx_CreateField("LUCRO", "N", 18, 2)
        Call sx_CreateField("SEQ1", "N", 5, 0)
        Call sx_CreateField("SEQ2", "N", 5, 0)
        Call sx_CreateExec()
        Call sx_Close()

        w_conta = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' Three tags in one .CDX: TmpCdx1 finds a client while totals are added up, and TmpCdx2
        ' and TmpCdx3 give the order for ranking and for reading the top rows in xPrepValues.
        w_conta = sx_IndexTag(mIDXFile, "TmpCdx1", "CLIENTE", 0, 0, "")
        w_conta = sx_IndexTag(mIDXFile, "TmpCdx2", "VALOR", 0, 0, "")
        w_conta = sx_IndexTag(mIDXFile, "TmpCdx3", "LUCRO", 0, 0, "")
        Call sx_Close()
    End Function

    ''' <summary>
    ''' Scans movements from the start date to the end date and adds each client's discounted sale
    ''' value and profit into the temporary table, then writes the rank fields. Controls are
    ''' disabled during the scan and re-enabled on both exits. Three work areas are open at once
    ''' (movements, client master, temporary table) and sx_Select switches between them, so each
    ''' field read must follow the right select.
    ''' </summary>
    Function xExtraiDados()
        Dim w_ok As Object
        Dim w_reccount As Object
        Dim w_umov As Object
        Dim w_ucli As Object
        Dim mDataIni As Object
        Dim mDataFim As Object
        Dim mData As Object
        Dim mTempo1 As Object
        Dim mCliCode As String
        Dim mCliName As String
        Dim mClass As Object
        Dim Sd_Out As Object
        Dim mAStatus As Object
        Dim mTempo2 As Object
        Dim mDif As Object
        Dim w_val1 As Object
        Dim w_val2 As Object
        Dim w_val0 As Object
        Dim w_contad As Double
        Dim w_div As Double
        Dim w_perc As Object
        Dim w_conta As Object
        Dim w_seq = Nothing

        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        btnPrint.Enabled = False
        btnCalcula.Enabled = False
        btnCopy.Enabled = False
        sMapType.Enabled = False

        ' Dates are compared as yyyyMMdd strings. Fixed-width year-month-day text sorts in the
        ' same order as the dates it represents, so the string test in the loop condition works as
        ' a date test.
        mDataIni = Format(sDateFrom.Value, "yyyyMMdd")
        mDataFim = Format(sDateTo.Value, "yyyyMMdd")

        mTempo1 = DateAndTime.Timer

        w_umov = xUse(fPCFMOV, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFMOV5"))
        mData = Format(sDateFrom.Value, "yyyyMMdd")
        ' A third of the movement file's record count is used as the expected number of scanned
        ' records; this value only scales the progress bar.
        w_reccount = sx_RecCount() / 3
        ' Soft seek lands on the first key at or after the start date when there is no exact
        ' match. It is switched off right afterwards so that later seeks do not use it.
        Call sx_SetSoftSeek(True)
        Call sx_Seek(mData)
        Call sx_SetSoftSeek(False)
        ' End of file here means there is no key at or after the start date. The message is shown
        ' and the controls are restored without touching the temporary table.
        If sx_Eof() = True Then
            MsgBox("Não existem transacções para essa data")
            Call sx_Close()
            lExtract.Visible = False
            UltraProgressBar1.Visible = False
            btnCalcula.Enabled = True
            btnCopy.Enabled = True
            sMapType.Enabled = opRent <> "S"
        Else

            lExtract.Visible = True
            Me.lExtract.Refresh()
            w_ok = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            Call sx_SetOrder(sx_TagArea("TmpCdx1"))

            w_ucli = xUse(fNORVALIA, "SHARE")
            Call sx_SetOrder(sx_TagArea("NORVALIA1"))

            Call sx_Select(w_umov)

            w_contad = 0
            UltraProgressBar1.Visible = True
            ' For example, 60000 records give w_reccount 20000 and a maximum of 20000 / 200 = 100;
            ' the bar moves one step for every 200 scanned records.
            UltraProgressBar1.Maximum = 0
            w_div = 200
            UltraProgressBar1.Maximum = w_reccount / w_div
            Sd_Out = "FCD"
            mAStatus = "BC"
            mData = Format(CDate(xx_GetDateString("A_DATE")), "yyyyMMdd")
            Do While mData <= mDataFim And sx_Eof() = 0
                w_contad += 1

                ' When the estimate is exceeded, the counter drops back to w_div and the bar
                ' starts again from 0. w_contad also supplies the count in the timing message, so
                ' this restart lowers that figure.
                If (w_contad Mod w_div) = 0 Then
                    w_perc = CInt(w_contad / w_div)
                    If w_perc >= UltraProgressBar1.Maximum Then
                        w_contad = w_div
                        w_perc = 0
                    End If
                    UltraProgressBar1.Value = w_perc
                    UltraProgressBar1.Refresh()
                End If

                '******* Factura *******
                mData = Format(CDate(xx_GetDateString("A_DATE")), "yyyyMMdd")
                mDocTp = sx_GetString("A_DOC_TP")
                mStatus = sx_GetString("A_STATUS")
                mCliCode = sx_GetString("A_CLIENT")
                mProduct = sx_GetString("A_PRODUCT")
                mClass = Mid(mProduct, 1, mClassLen)

                ' A record counts only if A_TYPE is "2", its document type occurs in Sd_Out, its
                ' status occurs in mAStatus, and, when a family is picked, the first mClassLen
                ' characters of the product equal that family. InStr matches substrings, so a
                ' value found anywhere inside the string passes.
                Dim m_OK As Object
                m_OK = True
                If sx_GetString("A_TYPE") <> "2" Then
                    m_OK = False
                Else
                    If InStr(Sd_Out, mDocTp) <= 0 Then
                        m_OK = False
                    Else
                        If InStr(mAStatus, mStatus) <= 0 Then
                            m_OK = False
                        Else
                            If sFam.Text <> "" Then
                                If mClass <> sFam.Text Then
                                    m_OK = False
                                End If
                            End If
                        End If
                    End If
                End If

                mQuant = sx_GetDouble("A_QUANT")
                mUnit = sx_GetDouble("A_UNIT")
                mCusto = sx_GetDouble("A_CUSTOS")

                ' Records with no product, zero quantity or zero unit price are dropped even when
                ' the other tests passed.
                If Trim(mProduct) = "" Or mQuant = 0 Or mUnit = 0 Then
                    m_OK = False
                End If

                If m_OK = True Then


                    ' The client name comes from the client master by code; when the code is not
                    ' found, the code itself is used as the name.
                    Call sx_Select(w_ucli)
                    Call sx_Seek(mCliCode)
                    If sx_Found() Then
                        mCliName = sx_GetString("C_NAME")
                        w_seq = sx_GetString("C_CLASS")
                    Else
                        mCliName = mCliCode
                    End If
                    Call sx_Select(w_umov)

                    '******* Factura *******
                    mCliCode = sx_GetString("A_CLIENT")
                    mQuant = sx_GetDouble("A_QUANT")
                    mUnit = sx_GetDouble("A_UNIT")
                    ' Applies up to four discount percentages one after another, each result
                    ' rounded to 5 decimals. For example, unit 100 with A_DESCT 10 and A_DESCT2 5
                    ' gives 100 * 0.90 = 90, then 90 * 0.95 = 85.5; zero discounts leave the price
                    ' unchanged.
                    mUnit = Lasernet1.Round(mUnit * ((100 - sx_GetDouble("A_DESCT")) / 100), 5)
                    mUnit = Lasernet1.Round(mUnit * ((100 - sx_GetDouble("A_DESCT2")) / 100), 5)
                    mUnit = Lasernet1.Round(mUnit * ((100 - sx_GetDouble("A_DESCT3")) / 100), 5)
                    mUnit = Lasernet1.Round(mUnit * ((100 - sx_GetDouble("A_DESCT4")) / 100), 5)
                    ' For type C, both price and cost are negated, which makes the value and the
                    ' profit negative. For example, unit 85.5, cost 60 and quantity 2 give value
                    ' 171 and profit (85.5 - 60) * 2 = 51; as type C these become -171 and -51.
                    If mDocTp = "C" Then
                        mUnit = (mUnit * -1)
                        mCusto = (mCusto * -1)
                    End If
                    w_val1 = (mUnit * mQuant)

                    mLucro = (mUnit - mCusto) * mQuant

                    ' Adds into the temporary table through TmpCdx1. A client seen for the first
                    ' time gets a new blank record holding its code and name, and the amounts are
                    ' then added to that row's current totals, so each client keeps a single row.
                    Call sx_Select(w_ok)
                    Call sx_Seek(mCliCode)
                    If sx_Found() Then
                        If mCliCode <> sx_GetString("CLIENTE") Then
                            MsgBox("seek " & mCliCode & " found " & sx_GetString("CLIENTE"))
                        End If
                    Else
                        Call sx_AppendBlank()
                        Call sx_PutString("CLIENTE", mCliCode)
                        Call sx_PutString("NOME", mCliName)
                    End If
                    w_val0 = sx_GetDouble("VALOR")
                    w_val2 = sx_GetDouble("LUCRO")
                    Call sx_PutDouble("VALOR", w_val0 + w_val1)
                    Call sx_PutDouble("LUCRO", w_val2 + mLucro)

                End If
                ' The movement area must be selected again before skipping. The next record's date
                ' is read here so the loop condition can test it.
                Call sx_Select(w_umov)
                Call sx_Skip(1)
                mData = Format(CDate(xx_GetDateString("A_DATE")), "yyyyMMdd")
            Loop
            Call sx_CloseAll()

            ' Fecha a barra de progresso
            UltraProgressBar1.Value = UltraProgressBar1.Maximum
            UltraProgressBar1.Refresh()

            Me.lExtract.Visible = False
            mTempo2 = DateAndTime.Timer
            mDif = DateAndTime.Timer - mTempo1
            MsgBox(w_contad & " registos em " & Lasernet1.Round(mDif, 2) & " segundos")


            ' Atribui valores sequenciais
            w_ok = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            Call sx_SetOrder(sx_TagArea("TmpCdx2"))
            w_conta = 1
            Call sx_GoBottom()
            Do While sx_Bof() = 0
                Call sx_PutDouble("SEQ1", w_conta)
                w_conta = w_conta + 1
                Call sx_Skip(-1)
            Loop
            Call sx_SetOrder(sx_TagArea("TmpCdx3"))
            w_conta = 1
            Call sx_GoBottom()
            Do While sx_Bof() = 0
                Call sx_PutDouble("SEQ2", w_conta)
                w_conta = w_conta + 1
                Call sx_Skip(-1)
            Loop
            Call sx_Close()

            Me.lExtract.Visible = False
            UltraProgressBar1.Visible = False
            btnPrint.Enabled = True
            btnCalcula.Enabled = True
            btnCopy.Enabled = True
            sMapType.Enabled = opRent <> "S"
        End If
    End Function

    ''' <summary>
    ''' For a data point, shows the prepared tooltip for that index and highlights the point. All
    ''' ten points are reset to their base colours, and the hovered one gets a semi-transparent teal
    ''' with alpha 120. Other element types leave the text and the colours unchanged.
    ''' </summary>
    Private Sub Chart1_GetToolTipText(ByVal sender As System.Object, ByVal e As Dundas.Charting.WinControl.ToolTipEventArgs) Handles Chart1.GetToolTipText
        Dim w_coord As Object
        Dim w_tippos As Object
        Dim dColor As Color = Color.FromArgb(120, 0, 155, 155)

        Select Case e.HitTestResult.ChartElementType
            Case ChartElementType.DataPoint

                w_tippos = e.HitTestResult.PointIndex
                e.Text = xTips(w_tippos)

                Chart1.Series("Vendas").Points(0).Color = mCor0
                Chart1.Series("Vendas").Points(1).Color = mCor1
                Chart1.Series("Vendas").Points(2).Color = mCor2
                Chart1.Series("Vendas").Points(3).Color = mCor3
                Chart1.Series("Vendas").Points(4).Color = mCor4
                Chart1.Series("Vendas").Points(5).Color = mCor5
                Chart1.Series("Vendas").Points(6).Color = mCor6
                Chart1.Series("Vendas").Points(7).Color = mCor7
                Chart1.Series("Vendas").Points(8).Color = mCor8
                Chart1.Series("Vendas").Points(9).Color = mCor9

                Chart1.Series("Vendas").Points(w_tippos).Color = dColor


        End Select
    End Sub

    ''' <summary>
    ''' Each menu key sets one display option: template file, chart type, frame, 2D or 3D, value
    ''' labels or legends. Unrecognised keys change nothing. Every click then rereads the temporary
    ''' table and redraws, so the chart always shows what the table currently holds.
    ''' </summary>
    Private Sub sPopup_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles sPopup.ToolClick
        Dim mOpt As String = e.Tool.Key


        Select Case mOpt
            Case "TR"
                mTemplate = "Vendas1.xml"
            Case "BG"
                mTemplate = "Vendas3.xml"
            Case "AM"
                mTemplate = "Vendas4.xml"
            Case "AQ"
                mTemplate = "Vendas5.xml"
            Case "TB"
                mTemplate = "Vendas6.xml"
            Case "AZ"
                mTemplate = "Vendas7.xml"
            Case "TC"
                mTemplate = "Vendas8.xml"
            Case "CH"
                mTemplate = "Vendas9.xml"
            Case "EX"
                mTemplate = "Vendas10.xml"

            Case "gBarras"
                mGraphType = "Barras"
            Case "gCilindros"
                mGraphType = "Cilindro"
            Case "gCircular"
                mGraphType = "Circular"
            Case "gLinhas"
                mGraphType = "Linha"
            Case "gArea"
                mGraphType = "Area"
            Case "gCurva"
                mGraphType = "Curva"

            Case "gEmboss"
                mFrame = "Emboss"
            Case "gDestacado"
                mFrame = "Destacado"
            Case "gCavado"
                mFrame = "Cavado"
            Case "gArredondado"
                mFrame = "Arredondado"
            Case "gQuadrado"
                mFrame = "Quadrado"
            Case "gArredondadoInt"
                mFrame = "ArredondadoInt"

            Case "2D"
                m3D = False
            Case "3D"
                m3D = True

            Case "Mostra Valores"
                mLabels = True
            Case "Esconde Valores"
                mLabels = False

            Case "Mostra Legendas"
                mLegendas = True
            Case "Esconde Legendas"
                mLegendas = False

        End Select

        Call xPrepValues()
        Call xShowGraph()

    End Sub

    ''' <summary>
    ''' Starts a drag by remembering the pointer position and the current 3D angles of the first
    ''' chart area.
    ''' </summary>
    Private Sub chart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseDown
        Chart1.Cursor = Cursors.NoMove2D
        mouseDownPoint = New Point(e.X, e.Y)
        origYAngle = CType(Chart1.ChartAreas(0), ChartArea3D).Area3DStyle.YAngle
        origXAngle = CType(Chart1.ChartAreas(0), ChartArea3D).Area3DStyle.XAngle
    End Sub
    Private Sub chart1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseUp
        Chart1.Cursor = Cursors.Default
        mouseDownPoint = Point.Empty
    End Sub
    ''' <summary>
    ''' Rotation is one degree per pixel moved since the drag started. Moving left raises YAngle,
    ''' wrapping from 180 to -180; for example, start angle 178 with deltaX 5 steps through 179,
    ''' 180, -179, -178, -177. Moving down raises XAngle, wrapping between 90 and -90. The loops go
    ''' one degree at a time so the wrap applies each time a limit is passed.
    ''' </summary>
    Private Sub chart1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseMove
        If (Not mouseDownPoint.IsEmpty) Then
            'We are drag navigating so calculate how much to rotate and set the new view angles...
            Dim deltaX As Integer = mouseDownPoint.X - e.X
            Dim rotateY As Integer = origYAngle
            Dim i As Integer = 0

            While (i <> deltaX)
                If (deltaX > 0) Then
                    If (rotateY >= 180) Then
                        rotateY = -180
                    End If
                    rotateY += 1
                Else
                    If (rotateY <= -180) Then
                        rotateY = 180
                    End If
                    rotateY -= 1
                End If

                If (deltaX > 0) Then
                    i += 1
                Else
                    i -= 1
                End If
            End While

            CType(Chart1.ChartAreas(0), ChartArea3D).Area3DStyle.YAngle = rotateY

            Dim deltaY As Integer = e.Y - mouseDownPoint.Y
            Dim rotateX As Integer = origXAngle
            i = 0

            While (i <> deltaY)
                If (deltaY > 0) Then
                    If (rotateX >= 90) Then
                        rotateX = -90
                    End If
                    rotateX += 1
                Else
                    If (rotateX <= -90) Then
                        rotateX = 90
                    End If
                    rotateX -= 1
                End If

                If (deltaY > 0) Then
                    i += 1
                Else
                    i -= 1
                End If
            End While
            CType(Chart1.ChartAreas(0), ChartArea3D).Area3DStyle.XAngle = rotateX

            ' Invalidate followed by Update repaints at once during the drag instead of waiting
            ' for the next idle paint.
            Chart1.Invalidate()
            Chart1.Update()


        End If

    End Sub

    ''' <summary>
    ''' Sets the shared report settings for the current map type: report file, title, a filter
    ''' keeping ranks 1-10 through SEQ1 or SEQ2, and the sort field. If the report file exists,
    ''' CRPrint is shown modally and this form is disposed afterwards; otherwise only an error
    ''' message appears.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        If sMapType.CheckedIndex = 0 Then
            mReport = mPath8 & "CR_PCFBSTV.rpt"
            mRepName = "Melhores Clientes (Vendas)"
            mPrtFilter = "{T0000BST.SEQ1} < 11"
            mSelectedSort = "VALOR"
        Else
            mReport = mPath8 & "CR_PCFBSTL.rpt"
            mRepName = "Melhores Clientes (Lucro)"
            mPrtFilter = "{T0000BST.SEQ2} < 11"
            mSelectedSort = "LUCRO"
        End If
        mSubRep = ""
        mChangeSeq = False
        mFunction = ""
        Me.Cursor = Cursors.Default

        If System.IO.File.Exists(mReport) = False Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
        Else
            Dim oPrt As New CRPrint
            oPrt = New CRPrint
            oPrt.ShowDialog()
            oPrt.Dispose()
            Me.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Does nothing before the first calculation. After that, it rereads the ten best for the new
    ''' map type, which switches the tag, the title and the tooltips.
    ''' </summary>
    Private Sub sMapType_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMapType.ValueChanged
        If mCalcDone Then
            Call xPrepValues()
            Call xShowGraph()
        End If
    End Sub

    ''' <summary>
    ''' Renders the chart as a BMP into memory and puts a Bitmap built from that stream on the
    ''' clipboard.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Dim target As New MemoryStream

        Chart1.SaveAsImage(target, ImageFormat.Bmp)
        Clipboard.SetDataObject(New Bitmap(target))
    End Sub

    ''' <summary>
    ''' Appends a request record to PCFNTF with status A, type 01, today's date and time, the
    ''' operator, the date range and the family, and keeps its record number. It then reopens the
    ''' file and rereads that record until STATUS is C, blocking the form meanwhile, and finally
    ''' redraws from the temporary table. w_conta counts the polls.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim w_ok As Object
        Dim w_rec As Object
        Dim w_st As Object
        Dim w_conta As Object
        Dim w_maxi As Object

        w_ok = xUse(fPCFNTF, "RW")

        '*** Update Data Base ***
        Call sx_AppendBlank()
        Call sx_PutString("STATUS", "A")
        Call sx_PutString("TIPO", "01")
        Call sx_PutDateString("DATA", Today)
        Call sx_PutString("HORA", TimeString)
        Call sx_PutString("OPER", mOperID)
        Call sx_PutDateString("DATEFROM", sDateFrom.Text)
        Call sx_PutDateString("DATETO", sDateTo.Text)
        Call sx_PutString("FAM", sFam.Text)
        w_rec = sx_RecNo()
        Call sx_Close()

        w_st = "A"
        w_conta = 0
        Do While w_st = "A"
            w_conta += 1
            w_ok = xUse(fPCFNTF, "RW")
            Call sx_Go(w_rec)
            If sx_GetString("STATUS") = "C" Then
                w_st = "C"
            End If
            Call sx_Close()
        Loop

        Call xPrepValues()
        Call xShowGraph()

    End Sub
End Class
