' Charts sales or profit per product family for a chosen date range. A calculation wipes and
' recreates a temporary indexed table (xCriaTempFile), sums qualifying movement records into one
' row per family and ranks them (xExtraiDados), copies the rows into parallel arrays in descending
' order of the chosen measure (xPrepValues), and binds those arrays to the chart (xShowGraph). The
' arrays and mCount, the last used index, are shared by all these steps and by the tooltip
' handler, so xPrepValues must run before xShowGraph whenever the data or the measure changes.
' Popup menu choices only set option fields and then repeat those last two steps.
Imports Apollo.ApolloAPI
Imports System.IO

Public Class PCFGRA_161_Vendas_por_Familia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chart options set from the popup menu. xShowGraph compares them with exact literal strings,
    ''' and an unrecognized chart type or frame value is shown in a message box instead of being
    ''' applied.
    ''' </summary>
    Dim mGraphType As String = "Circular"
    Dim mFrame As String = "Quadrado"
    Dim mTemplate As String = "Vendas3.xml"
    Dim m3D As Boolean = True
    Dim mLabels As Boolean = False
    Dim mLegendas As Boolean = True
    Dim mPal As String = "Azul"

    ''' <summary>
    ''' Parallel arrays indexed by family position: entry i of each holds the code, name, percentage
    ''' labels, sales, profit and tooltip of the same family. They start with 100 slots (0..99) and
    ''' are resized by xShowGraph and xExtraiDados.
    ''' </summary>
    Dim xFam(99) As String
    Dim tFam(99) As String
    Dim xFam1(99) As String
    Dim xFam2(99) As String
    Dim xValor(99) As Double
    Dim xLucro(99) As Double
    Dim xTips(99) As String
    ''' <summary>
    ''' Base path of the temporary table, without extension; ".DBF" and ".CDX" are appended to it
    ''' for the table and its index file.
    ''' </summary>
    Dim w_file As String = mTempFolder + "T0000VFA"

    ''' <summary>
    ''' Point.Empty means no drag is in progress; MouseDown sets the point and MouseUp clears it,
    ''' and the two angles hold the rotation at the moment of the press.
    ''' </summary>
    Dim mouseDownPoint As Point = Point.Empty
    Dim origYAngle, origXAngle As Integer
    ''' <summary>
    ''' Set by the first calculation; until then, changing the measure does not reload the arrays or
    ''' redraw.
    ''' </summary>
    Dim mCalcDone As Boolean = False
    ''' <summary>
    ''' Last used array index, inclusive, so 4 means five families at indexes 0..4.
    ''' </summary>
    Dim mCount As Integer = 4

    ''' <summary>
    ''' Sales and profit totals over indexes 0..mCount, recomputed by xShowGraph to turn each
    ''' family's amount into a percentage share.
    ''' </summary>
    Dim xTotV As Double = 0
    Dim xTotL As Double = 0

    Private Sub PCFGRA_161_Vendas_por_Familia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the family grid from the family file in PCFFAM1 order, one row per record with
        ' code and name.
        XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFam.MaxVisible = 8
        sx_GoTop()
        Dim I = 0
        Do While sx_Eof() = 0
            sFam.AddRow()
            sFam.ItemText(I, 0) = sx_GetString("F_CODE")
            sFam.ItemText(I, 1) = sx_GetString("F_NAME")
            I = I + 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' The default period runs from the first of January of the current year to today, and
        ' measure index 0 selects sales.
        sDateFrom.Value = DateSerial(System.DateTime.Today.Year, 1, 1)
        sDateTo.Value = DateTime.Today
        sMapType.CheckedIndex = 0

        ' xInit5Fam fills indexes 0..4, matching the starting mCount of 4, before xPrepValues
        ' reads the newly created temp table and xShowGraph draws whatever the arrays then hold.
        ' Printing stays disabled until btnCalcula has run.
        xInit5Fam()
        xCriaTempFile(w_file)
        xPrepValues()

        xInitializeGraph()
        xShowGraph()
        btnPrint.Enabled = False
        lExtract.Visible = False
        UltraProgressBar1.Visible = False


        If mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub

    Private Sub btnRetorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetorna.Click
        Dispose()
    End Sub

    ''' <summary>
    ''' Fills indexes 0..4 with fixed codes, names, sales and profit figures. With the initial
    ''' mCount of 4, these five entries are what the load-time chart shows unless xPrepValues
    ''' overwrites them.
    ''' </summary>
    Function xInit5Fam()
        xFam(0) = "Fam 1"
        xFam(1) = "Fam 2"
        xFam(2) = "Fam 3"
        xFam(3) = "Fam 4"
        xFam(4) = "Fam 5"
        tFam(0) = "Familia 1"
        tFam(1) = "Familia 2"
        tFam(2) = "Familia 3"
        tFam(3) = "Familia 4"
        tFam(4) = "Familia 5"
        xValor(0) = 32345
        xValor(1) = 26781
        xValor(2) = 22222
        xValor(3) = 19000
        xValor(4) = 16778
        xLucro(0) = 12345
        xLucro(1) = 8781
        xLucro(2) = 12222
        xLucro(3) = 9000
        xLucro(4) = 6778
    End Function

    ''' <summary>
    ''' Applies the chart's first styling during load: the template, three titles, axis label fonts,
    ''' a currency format on Y, column sizes for the "Vendas" series and a legend docked on the
    ''' right. xShowGraph reloads the template and rebuilds the titles on every draw.
    ''' </summary>
    Function xInitializeGraph()

        ' Setup the chart
        Chart1.LoadTemplate(mPath9 + mTemplate)
        Chart1.Titles.Clear()
        Chart1.Titles.Add(0)
        Chart1.Titles(0).Text = mCompany
        Chart1.Titles(0).Font = New System.Drawing.Font("Arial", 16, System.Drawing.FontStyle.Bold)
        Chart1.Titles(0).Color = System.Drawing.Color.Navy
        Chart1.Titles(0).Style = Dundas.Charting.WinControl.TextStyle.Shadow
        Chart1.Titles.Add(1)
        Chart1.Titles(1).Text = "Sistema Lasernet para Windows"
        Chart1.Titles(1).Font = New Font("Arial", 8, FontStyle.Bold)
        Chart1.Titles(1).Color = Color.Black
        Chart1.Titles(1).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(1).Alignment = ContentAlignment.BottomRight
        Chart1.Titles.Add(2)
        Chart1.Titles(2).Font = New Font("Arial", 16, FontStyle.Bold)
        Chart1.Titles(2).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(2).Alignment = ContentAlignment.BottomCenter
        Chart1.ChartAreas("Default").AxisX.TitleFont = New Font("Times New Roman", 10, FontStyle.Bold)
        Chart1.ChartAreas("Default").AxisX.TitleColor = Color.Navy
        Chart1.ChartAreas("Default").AxisX.LabelStyle.Enabled = True
        Chart1.ChartAreas("Default").AxisX.LabelsAutoFit = False
        Chart1.ChartAreas("Default").AxisX.LabelStyle.ShowEndLabels = True
        Chart1.ChartAreas("Default").AxisX.LabelStyle.Font = New Font("Arial", 8)
        Chart1.ChartAreas("Default").AxisX.Interval = 1
        Chart1.ChartAreas("Default").AxisX.LabelStyle.FontAngle = 90
        Chart1.ChartAreas("Default").AxisY.LabelStyle.Font = New Font("Arial", 8)
        Chart1.ChartAreas("Default").AxisY.LabelStyle.Format = "C0"
        Chart1.Series("Vendas")("PixelPointWidth") = "35"
        Chart1.Series("Vendas")("PixelPointDepth") = "25"
        Chart1.Series("Vendas")("PixelPointGapDepth") = "60"
        Chart1.ChartAreas("Default").Area3DStyle.WallWidth = 15
        Chart1.ChartAreas("Default").AxisX.Interval = 1

        Chart1.Legends("Default").LegendStyle = Dundas.Charting.WinControl.LegendStyle.Column
        Chart1.Legends("Default").Docking = Dundas.Charting.WinControl.LegendDocking.Right
        Chart1.Legends("Default").Alignment = StringAlignment.Center
        Chart1.Legends("Default").InsideChartArea = ""


        ' Set Anti-aliasing for text and drawing
        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High


    End Function
    Function xShowGraph()
        ' Reloading the template on every draw resets the chart to the chosen style before the
        ' options below are layered on top, so a template picked from the popup takes effect at
        ' the next draw.
        Chart1.LoadTemplate(mPath9 + mTemplate)

        If mLegendas Then
            Chart1.Legends("Default").Enabled = True
        Else
            Chart1.Legends("Default").Enabled = False
        End If


        If mLabels Then
            Chart1.Series("Vendas").LabelFormat = "###,###"
            Chart1.Series("Vendas").FontAngle = -45
            Chart1.Series("Vendas").ShowLabelAsValue = True
        Else
            Chart1.Series("Vendas").ShowLabelAsValue = False
        End If
        If m3D Then
            Chart1.ChartAreas("Default").Area3DStyle.Enable3D = True
        Else
            Chart1.ChartAreas("Default").Area3DStyle.Enable3D = False
        End If

        ' The cylinder type switches 3D on even when m3D is False; the other types keep the 3D
        ' setting applied just above.
        If mGraphType = "Barras" Then
            Chart1.Series("Vendas").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            Chart1.Series("Vendas")("DrawingStyle") = "Default"
        ElseIf mGraphType = "Cilindro" Then
            If Not m3D Then
                Chart1.ChartAreas("Default").Area3DStyle.Enable3D = True
            End If
            Chart1.Series("Vendas").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            Chart1.Series("Vendas")("DrawingStyle") = "Cylinder"
        ElseIf mGraphType = "Linha" Then
            Chart1.Series("Vendas").Type = Dundas.Charting.WinControl.SeriesChartType.Line
        ElseIf mGraphType = "Area" Then
            Chart1.Series("Vendas").Type = Dundas.Charting.WinControl.SeriesChartType.Area
        ElseIf mGraphType = "Curva" Then
            Chart1.Series("Vendas").Type = Dundas.Charting.WinControl.SeriesChartType.Spline
        ElseIf mGraphType = "Circular" Then
            Chart1.Series("Vendas").Type = Dundas.Charting.WinControl.SeriesChartType.Pie
        Else
            MsgBox(mGraphType)
        End If

        If mFrame = "Emboss" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Emboss
        ElseIf mFrame = "Destacado" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Raised
        ElseIf mFrame = "Cavado" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Sunken
        ElseIf mFrame = "Arredondado" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameTitle5
        ElseIf mFrame = "Quadrado" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameTitle3
        ElseIf mFrame = "ArredondadoInt" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameTitle4
        Else
            MsgBox(mFrame)
        End If


        Dim x As Object
        Dim minV As Integer = 0
        Dim maxV As Integer = 0

        ' Scans indexes 0..mCount of the measure selected by sMapType (0 = sales, otherwise
        ' profit). minV starts at 0, so the axis minimum stays 0 unless a family total is
        ' negative, which "C" documents can cause. The values are stored in Integers, so they are
        ' rounded to whole numbers.
        For Cnt As Integer = 0 To mCount
            If sMapType.CheckedIndex = 0 Then
                If xValor(Cnt) > maxV Then
                    maxV = xValor(Cnt)
                End If
                If xValor(Cnt) < minV Then
                    minV = xValor(Cnt)
                End If
            Else

                If xLucro(Cnt) > maxV Then
                    maxV = xLucro(Cnt)
                End If
                If xLucro(Cnt) < minV Then
                    minV = xLucro(Cnt)
                End If

            End If
        Next

        ' The tooltip for each point is the family name, a line break, then the selected amount
        ' with thousands grouping and a euro sign, e.g. "32,345 €" with the current culture's
        ' separators. The pattern has no 0 digit, so a zero amount prints as an empty number.
        If sMapType.CheckedIndex = 0 Then
            For x = 0 To mCount
                xTips(x) = tFam(x) + Chr(13) + Chr(10) + Format(xValor(x), "###,###,###") + " €"
            Next
        Else

            For x = 0 To mCount
                xTips(x) = tFam(x) + Chr(13) + Chr(10) + Format(xLucro(x), "###,###,###") + " €"
            Next

        End If


        ' The axis top is 10% above the largest value, truncated: 32345 becomes Int(35579.5) =
        ' 35579. When no value is above zero, the top is fixed at 10000.
        If maxV = 0 Then
            maxV = 10000
        Else
            maxV = Int(maxV * 1.1)
        End If
        Chart1.ChartAreas("Default").AxisY.Minimum = minV
        Chart1.ChartAreas("Default").AxisY.Maximum = maxV

        ' DataBindXY binds every element of the arrays, so they are cut to mCount+1 entries to
        ' chart only the families in use. Preserve keeps the values, and xExtraiDados regrows the
        ' arrays before the next extraction.
        ReDim Preserve xValor(mCount)
        ReDim Preserve xLucro(mCount)
        ReDim Preserve xFam(mCount)
        ReDim Preserve xFam1(mCount)
        ReDim Preserve xFam2(mCount)
        ReDim Preserve tFam(mCount)
        ReDim Preserve xTips(mCount)

        ' The totals feed the percentage labels. With the load-time figures, sales total 117126,
        ' and family 1's share is Round(32345 / 117126 * 100, 2) = 27.62, giving the label
        ' "Familia 1 (27.62%)".
        xTotV = 0
        xTotL = 0
        For X = 0 To mCount
            xTotV = xTotV + xValor(X)
            xTotL = xTotL + xLucro(X)
        Next
        For x = 0 To mCount
            Dim XX As Object = Round(xValor(x) / xTotV * 100, 2)
            Dim XT As Object = Round(xLucro(x) / xTotL * 100, 2)
            xFam1(x) = tFam(x) + " (" + LTrim(XX) + "%)"
            xFam2(x) = tFam(x) + " (" + LTrim(XT) + "%)"
        Next

        ' Sales binds the names with sales percentages to xValor, and profit binds the names with
        ' profit percentages to xLucro. Either way, point i matches xTips(i) for the tooltip.
        If sMapType.CheckedIndex = 0 Then
            Chart1.Series("Vendas").Points.DataBindXY(xFam1, xValor)
        Else
            Chart1.Series("Vendas").Points.DataBindXY(xFam2, xLucro)
        End If

        Chart1.ChartAreas("Default").AxisX.LabelStyle.FontAngle = 90
        Chart1.ChartAreas("Default").AxisX.LabelStyle.Font = New Font("Arial", 6)

        ' Setup the chart
        Chart1.Titles.Clear()
        Chart1.Titles.Add(0)
        Chart1.Titles(0).Text = mCompany
        Chart1.Titles(0).Font = New System.Drawing.Font("Arial", 16, System.Drawing.FontStyle.Bold)
        Chart1.Titles(0).Color = System.Drawing.Color.Navy
        Chart1.Titles(0).Style = Dundas.Charting.WinControl.TextStyle.Shadow
        Chart1.Titles.Add(1)
        Chart1.Titles(1).Text = "Sistema Lasernet para Windows"
        Chart1.Titles(1).Font = New Font("Arial", 8, FontStyle.Bold)
        Chart1.Titles(1).Color = Color.Black
        Chart1.Titles(1).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(1).Alignment = ContentAlignment.BottomRight
        Chart1.Titles.Add(2)
        ' The bottom-center title names the measure and the period exactly as the date pickers
        ' display it.
        If sMapType.CheckedIndex = 0 Then
            Chart1.Titles(2).Text = "Vendas por Família para o período " + sDateFrom.Text + " até " + sDateTo.Text
        Else
            Chart1.Titles(2).Text = "Lucro por Família o período " + sDateFrom.Text + " até " + sDateTo.Text
        End If
        Chart1.Titles(2).Font = New Font("Arial", 12, FontStyle.Bold)
        Chart1.Titles(2).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(2).Alignment = ContentAlignment.BottomCenter
        Chart1.ChartAreas("Default").AxisX.TitleFont = New Font("Times New Roman", 10, FontStyle.Bold)
        Chart1.ChartAreas("Default").AxisX.TitleColor = Color.Navy

        Chart1.DataBind()
        Chart1.Refresh()

    End Function
    ''' <summary>
    ''' Runs the full pipeline in order: recreate the empty temp table, sum the movements into it,
    ''' read it back into the arrays, draw. Without the first step, the new sums would be added to
    ''' the previous run's rows. Setting mCalcDone lets later measure changes redraw from this data.
    ''' </summary>
    Private Sub btnCalcula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcula.Click
        Me.Cursor = Cursors.WaitCursor
        w_file = mTempFolder + "T0000VFA"
        xCriaTempFile(w_file)
        xExtraiDados()
        xPrepValues()
        xShowGraph()
        Me.Cursor = Cursors.Default
        btnPrint.Enabled = True
        mCalcDone = True

    End Sub
    ''' <summary>
    ''' Deletes any previous table and index file, creates the temp table as an SDEFOX table, then
    ''' adds three tags to one CDX. The FAM tag finds a family's row while summing; the VALOR and
    ''' LUCRO tags are used for ranking and for reading rows back in descending order. The ByRef
    ''' parameter shadows the field of the same name.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim ndx_file As String
        Dim I As Integer
        File.Delete(w_file + ".DBF")
        ndx_file = w_file + ".CDX"
        File.Delete(ndx_file)
        I = 10
        sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, I)
        sx_CreateField("FAM", "C", 5, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("VALOR", "N", 18, 2)
        sx_CreateField("LUCRO", "N", 18, 2)
        sx_CreateField("SEQ1", "N", 5, 0)
        sx_CreateField("SEQ2", "N", 5, 0)
        sx_CreateField("PER", "N", 6, 0)
        sx_CreateField("RENT", "N", 6, 2)
        sx_CreateField("VAR_V", "N", 6, 2)
        sx_CreateField("VAR_L", "N", 6, 2)
        sx_CreateExec()
        sx_Close()
        sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        sx_IndexTag(ndx_file, "TmpCdx1", "FAM", 0, 0, "")
        sx_IndexTag(ndx_file, "TmpCdx2", "VALOR", 0, 0, "")
        sx_IndexTag(ndx_file, "TmpCdx3", "LUCRO", 0, 0, "")
        sx_Close()
    End Function


    Function xExtraiDados()
        Dim mStartValue
        Dim mEndValue

        ' Buttons and the measure selector are disabled while extracting. Both exit paths below
        ' re-enable calculate, copy and the selector; only the normal end also re-enables
        ' printing.
        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        btnPrint.Enabled = False
        btnCalcula.Enabled = False
        btnCopy.Enabled = False
        sMapType.Enabled = False

        ' xShowGraph shrinks these arrays, so they are regrown to 100 slots (0..99) here and sized
        ' to the families found once the extraction ends.
        ReDim xValor(99)
        ReDim xLucro(99)
        ReDim xFam(99)
        ReDim xFam1(99)
        ReDim xFam2(99)
        ReDim tFam(99)
        ReDim xTips(99)

        ' Dates become yyyyMMdd strings, so comparing them as text orders them by date: a January
        ' string of a year sorts before a February one.
        mStartValue = Format(sDateFrom.Value, "yyyyMMdd")
        mEndValue = Format(sDateTo.Value, "yyyyMMdd")

        Dim iMov = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV5"))
        Dim cSeek As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim xCount = sx_RecCount()
        ' Soft seek is on only for this seek. When no record has exactly the start date, the
        ' position lands on the next higher key, so end of file here means nothing is on or after
        ' the start date.
        sx_SetSoftSeek(-1)
        sx_Seek(cSeek)
        sx_SetSoftSeek(0)
        If sx_Eof() = -1 Then
            MsgBox("Não existem transacções para essa data")
            sx_Close()
            lExtract.Visible = False
            UltraProgressBar1.Visible = False
            btnCalcula.Enabled = True
            btnCopy.Enabled = True
            sMapType.Enabled = True
            Exit Function
        End If

        lExtract.Visible = True
        lExtract.Refresh()
        ' The temp table is ordered by family code (TmpCdx1) and the family file by PCFFAM1, so
        ' both can be searched by family key. iMov, iFam and wTemp are the work-area handles used
        ' to switch between the three tables.
        Dim wTemp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))


        Dim iFam = XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sx_Select(iMov)
        Dim I = 0
        UltraProgressBar1.Visible = True
        ' The bar counts blocks of 50 records, and its maximum is a tenth of the blocks in the
        ' movement file: 100000 records give a maximum of 200. When the block count reaches the
        ' maximum, the bar and counter start over, so long scans cycle the bar instead of
        ' overrunning it.
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = (xCount / 50) / 10
        Dim td_fcd As String = "FCD"
        Dim tBC As String = "BC"
        Dim A_DATE
        A_DATE = Format(CDate(xx_GetDateString("A_DATE")), "yyyyMMdd")
        ' The scan stops at the first record dated after the end date or at end of file, so it
        ' relies on PCFMOV5 keeping records in date order.
        Do While A_DATE <= mEndValue And sx_Eof() = 0
            I = I + 1
            If I Mod 50 = 0 Then
                Dim ParteInteira As Object
                ParteInteira = CInt(I / 50)
                If ParteInteira >= UltraProgressBar1.Maximum Then
                    I = 50
                    ParteInteira = 0
                End If
                UltraProgressBar1.Value = ParteInteira
                UltraProgressBar1.Refresh()
            End If

            A_DATE = Format(CDate(xx_GetDateString("A_DATE")), "yyyyMMdd")

            mDocTp = sx_GetString("A_DOC_TP")
            mStatus = sx_GetString("A_STATUS")
            sx_GetString("A_CLIENT")
            mProduct = sx_GetString("A_PRODUCT")
            ' The family is the first sFamLen characters of the product code: with a length of 3,
            ' product "ABC123" is family "ABC". A record counts only if A_TYPE is "2", its
            ' document type is found in "FCD", its status is found in "BC" and, when a family is
            ' typed in the grid, its family starts with that text. InStr returns 1 for an empty
            ' search string, so an empty type or status also passes.
            Dim mFamily = Mid(mProduct, 1, Val(sFamLen.Text))

            Dim mOK = True
            If (sx_GetString("A_TYPE")) <> "2" Then
                mOK = False
            ElseIf (InStr(td_fcd, mDocTp) <= 0) Then
                mOK = False
            ElseIf (InStr(tBC, mStatus) <= 0) Then
                mOK = False
            ElseIf sFam.EditText <> "" Then
                If Mid(mFamily, 1, Len(Trim(sFam.EditText))) <> Trim(sFam.EditText) Then
                    mOK = False
                End If
            End If
            mQuant = sx_GetDouble("A_QUANT")
            mUnit = sx_GetDouble("A_UNIT")
            mCusto = sx_GetDouble("A_CUSTOS")

            ' Records with no product, zero quantity or zero unit price are dropped after the
            ' other checks.
            If Trim(mProduct) = "" Or mQuant = 0 Or mUnit = 0 Then
                mOK = False
            End If

            If mOK = True Then
                ' The family name, cut to 12 characters, comes from the family file; a family code
                ' not found there is used as its own name.
                sx_Select(iFam)
                sx_Seek(mFamily)
                Dim mFName As String
                If sx_Found Then
                    mFName = Mid(sx_GetString("F_NAME"), 1, 12)
                Else
                    mFName = mFamily
                End If
                sx_Select(iMov)

                sx_GetString("A_CLIENT")
                mQuant = sx_GetDouble("A_QUANT")
                mUnit = sx_GetDouble("A_UNIT")

                ' The four discounts are applied one after another, each result rounded to five
                ' decimals: a price of 100 with 10% and 5% becomes 90, then 85.5. A "C" document
                ' negates price and cost, so it subtracts from both totals. Profit is (net price -
                ' cost) * quantity: 85.5 with a cost of 60 and a quantity of 2 gives value 171 and
                ' profit 51.
                mUnit = Round(mUnit * ((100 - sx_GetDouble("A_DESCT")) / 100), 5)
                mUnit = Round(mUnit * ((100 - sx_GetDouble("A_DESCT2")) / 100), 5)
                mUnit = Round(mUnit * ((100 - sx_GetDouble("A_DESCT3")) / 100), 5)
                mUnit = Round(mUnit * ((100 - sx_GetDouble("A_DESCT4")) / 100), 5)
                If mDocTp = "C" Then
                    mUnit = mUnit * (-1)
                    mCusto = mCusto * (-1)
                End If
                Dim mValor As Object = mUnit * mQuant
                mLucro = (mUnit - mCusto) * mQuant
                sx_Select(wTemp)
                ' Each family gets one row. An unseen family gets a blank row with its code and
                ' name, and then sales and profit are added to whatever the row already holds. The
                ' message box shows both keys if the seek lands on a row whose trimmed code
                ' differs from the family sought.
                sx_Seek(mFamily)
                If sx_Found Then
                    If mFamily <> Trim(sx_GetString("FAM")) Then
                        MsgBox("seek " + mFamily + " found " + sx_GetString("FAM"))
                    End If
                Else
                    sx_AppendBlank()
                    sx_PutString("FAM", mFamily)
                    sx_PutString("NOME", mFName)
                End If

                Dim nValor = sx_GetDouble("VALOR")
                Dim mLucrotot = sx_GetDouble("LUCRO")
                sx_PutDouble("VALOR", nValor + mValor)
                sx_PutDouble("LUCRO", mLucrotot + mLucro)

            End If
            sx_Select(iMov)
            sx_Skip(1)
            A_DATE = Format(CDate(xx_GetDateString("A_DATE")), "yyyyMMdd")
        Loop

        ' Closes every open work area; the temp table is then reopened on its own for ranking.
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        lExtract.Visible = False
        wTemp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx2"))
        ' Walking each amount index from the bottom gives ranks in descending order: the family
        ' with the highest sales gets SEQ1 = 1, and the one with the highest profit gets SEQ2 = 1.
        ' The counter ends one past the number of rows.
        mCount = 1
        sx_GoBottom()
        Do While sx_Bof() = 0
            sx_PutDouble("SEQ1", mCount)
            mCount = mCount + 1
            sx_Skip(-1)
        Loop
        sx_SetOrder(sx_TagArea("TmpCdx3"))
        mCount = 1
        sx_GoBottom()
        Do While sx_Bof() = 0
            sx_PutDouble("SEQ2", mCount)
            mCount = mCount + 1
            sx_Skip(-1)
        Loop
        sx_Close()

        lExtract.Visible = False
        UltraProgressBar1.Visible = False
        btnPrint.Enabled = True
        btnCalcula.Enabled = True
        btnCopy.Enabled = True
        sMapType.Enabled = True
        ' Turns the rank counter into the last array index, which every "For ... To mCount" loop
        ' treats as inclusive. After ranking 3 families the counter stops at 4, so mCount becomes
        ' 2 and indexes 0..2 are used. With no families it becomes -1 and those loops run zero
        ' times. The arrays are then sized to the families found, however many there are.
        mCount = mCount - 2
        ReDim xValor(mCount), xLucro(mCount), xFam(mCount), xFam1(mCount), xFam2(mCount), tFam(mCount), xTips(mCount)
    End Function

    ''' <summary>
    ''' Copies the temp table into the arrays from index 0 upward, walking the sales or profit index
    ''' from the bottom so the largest amount of the chosen measure lands at index 0. The arrays
    ''' must have a slot for every row; mCount is left unchanged.
    ''' </summary>
    Function xPrepValues()
        Dim wTemp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        If sMapType.CheckedIndex = 0 Then
            sx_SetOrder(sx_TagArea("TmpCdx2"))
        Else
            sx_SetOrder(sx_TagArea("TmpCdx3"))
        End If

        sx_GoBottom()
        Dim I = 0
        Do While Not sx_Bof()
            xFam(I) = Trim(sx_GetString("FAM"))
            tFam(I) = Trim(sx_GetString("NOME"))
            xValor(I) = sx_GetDouble("VALOR")
            xLucro(I) = sx_GetDouble("LUCRO")
            I = I + 1
            sx_Skip(-1)
        Loop

        sx_Close()

    End Function
    ''' <summary>
    ''' Only data points get a tooltip. The point index selects the matching entry of xTips, which
    ''' is built in the same order as the bound points.
    ''' </summary>
    Private Sub Chart1_GetToolTipText(ByVal sender As System.Object, ByVal e As Dundas.Charting.WinControl.ToolTipEventArgs) Handles Chart1.GetToolTipText
        Dim baseColor As System.Drawing.Color = System.Drawing.Color.FromArgb(120, 0, 155, 155)

        Select Case e.HitTestResult.ChartElementType

            Case Dundas.Charting.WinControl.ChartElementType.DataPoint

                ' DataPoint
                Dim pointID As Object = e.HitTestResult.PointIndex

                ' Update tool tip text
                e.Text = xTips(pointID)

        End Select
    End Sub

    ''' <summary>
    ''' Each key sets one option: a template file, a chart type, a frame style, 2D or 3D, value
    ''' labels or the legend. Any click, even one with an unknown key, then reloads the arrays and
    ''' redraws, since the options take effect only inside xShowGraph.
    ''' </summary>
    Private Sub sPopup_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles sPopup.ToolClick
        Dim key As String = e.Tool.Key
        Select Case key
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
            Case "Mostra Legenda"
                mLegendas = True
            Case "Esconde Legenda"
                mLegendas = False
        End Select
        xPrepValues()
        xShowGraph()
    End Sub

    Private Sub chart1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Chart1.MouseDown
        Chart1.Cursor = Cursors.NoMove2D
        ' Records where the drag started and the rotation at that moment. MouseMove measures from
        ' here, so the angle follows the total drag rather than adding up small steps.
        mouseDownPoint = New Point(e.X, e.Y)
        origYAngle = Chart1.ChartAreas(0).Area3DStyle.YAngle
        origXAngle = Chart1.ChartAreas(0).Area3DStyle.XAngle

    End Sub

    Private Sub chart1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Chart1.MouseUp
        Chart1.Cursor = Cursors.Default
        mouseDownPoint = Point.Empty

    End Sub

    Private Sub chart1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Chart1.MouseMove
        If Not mouseDownPoint.IsEmpty Then
            ' Horizontal movement turns the Y angle one degree per pixel, with leftward movement
            ' increasing it, wrapping to stay within -180..180. Starting at 178 and moving 5
            ' pixels left gives 179, 180, -179, -178, -177.
            Dim diffY As Integer = mouseDownPoint.X - e.X
            Dim curY As Integer = origYAngle
            Dim i As Integer = 0
            While i <> diffY
                ' This code prevents the rotation from 
                ' jumping 360 degrees around
                If diffY > 0 Then
                    If curY >= 180 Then
                        curY = -180
                    End If
                    curY += 1
                Else
                    If curY <= -180 Then
                        curY = 180
                    End If
                    curY -= 1
                End If
                If diffY > 0 Then
                    i += 1
                Else
                    i -= 1
                End If
            End While
            Chart1.ChartAreas(0).Area3DStyle.YAngle = curY
            ' Vertical movement turns the X angle one degree per pixel, with downward movement
            ' increasing it, wrapping to stay within -90..90.
            Dim diffX As Integer = e.Y - mouseDownPoint.Y
            Dim curX As Integer = origXAngle
            i = 0

            While i <> diffX
                '  This code prevents the rotation from 
                '  jumping 360 degrees around
                If diffX > 0 Then
                    If curX >= 90 Then
                        curX = -90
                    End If
                    curX += 1
                Else
                    If curX <= -90 Then
                        curX = 90
                    End If
                    curX -= 1
                End If
                If diffX > 0 Then
                    i += 1
                Else
                    i -= 1
                End If
            End While
            Chart1.ChartAreas(0).Area3DStyle.XAngle = curX
            ' Invalidate followed by Update repaints at once during the drag instead of waiting
            ' for the next idle paint.
            Chart1.Invalidate()
            Chart1.Update()
        End If

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The shared report name is set before the modal report form opens.
        mRepName = "Análise de Vendas por Família"
        Dim Fa = New PCFMAP_198_Analise_Vendas_Familia()
        Fa.ShowDialog()

    End Sub

    ''' <summary>
    ''' Before the first calculation, the selector leaves the chart alone. Afterwards, it rereads
    ''' the table in the new order and redraws.
    ''' </summary>
    Private Sub sMapType_ValueChanged(sender As Object, e As EventArgs) Handles sMapType.ValueChanged
        If mCalcDone = True Then
            xPrepValues()
            xShowGraph()
        End If
    End Sub

    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        ' The chart is rendered as a BMP into memory, and a Bitmap made from that stream is placed
        ' on the clipboard.
        Dim str As System.IO.MemoryStream = New System.IO.MemoryStream()
        Chart1.SaveAsImage(str, System.Drawing.Imaging.ImageFormat.Bmp)
        System.Windows.Forms.Clipboard.SetDataObject(New Bitmap(str))
    End Sub


End Class
