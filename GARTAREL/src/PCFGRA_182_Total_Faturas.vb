' Charts net sales and profit from the invoice table as three columns per series: the same date
' span in the chosen year and in each of the two years before it, optionally filtered by one
' client code and one salesperson code. On load the form fills the two code lists and sets up
' chart titles and colours. It then runs xCalcFct, which fills TotVen and TotLuc, and xShowGraph,
' which binds those arrays and builds the tooltip texts the hover handler reads. The client and
' salesperson boxes switch between code lists and name lists, and a typed name is turned back into
' a code before any calculation. Popup menu choices change display fields and redraw at once, and
' dragging over the chart rotates its 3D view.
Imports Infragistics.Win.UltraWinToolbars
Imports Dranovik4
Imports Dranovik1
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms.SendKeys
Imports System.Drawing
Imports Dundas
Imports Dundas.Charting
Imports Dundas.Charting.WinControl
Imports System.Drawing.Drawing2D
Imports VFPToolkit

Imports Apollo
Imports Apollo.ApolloAPI
''' <summary>
''' Every lookup opens a table with XUSE, walks it through the sx_ cursor calls and closes it with
''' sx_Close in the same method, so no table stays open between events.
''' </summary>
Public Class PCFGRA_182_Total_Faturas

    ''' <summary>
    ''' mWid1 and mWid2 are the narrow and wide widths of the two code boxes. The current width
    ''' doubles as the mode flag: narrow means the box lists codes, and wide means it lists names.
    ''' </summary>
    Private mWid1 As Integer = 104
    Private mWid2 As Integer = 312
    ''' <summary>
    ''' mTop1 and mTop2 are the rows of the client and salesperson toggle buttons. mLef and mRig are
    ''' the button's left position beside a narrow box and beside a wide box.
    ''' </summary>
    Private mTop1 As Integer = 480
    Private mTop2 As Integer = 504
    Private mLef As Integer = 184
    Private mRig As Integer = 396
    ''' <summary>
    ''' These display settings are read by xShowGraph and changed by the popup menu. mTemplate is a
    ''' file name that is joined to mPath9 whenever the chart layout is loaded.
    ''' </summary>
    Private mGraphType As String = "Barras"
    Private mFrame As String = "Quadrado"
    Private mTemplate As String = "Vendas1.xml"
    Private m3D As Boolean = True
    Private mLabels As Boolean = False
    Private mLegendas As Boolean = False
    Private mPal As String = "Azul"

    ''' <summary>
    ''' Index 0 holds the span two years before the from date's year, 1 the year before, and 2 the
    ''' from year itself, matching the three chart columns from left to right.
    ''' </summary>
    Private TotVen(2) As Double
    Private TotLuc(2) As Double
    ''' <summary>
    ''' Tooltip texts are built by xShowGraph, one per column, and read by point index in
    ''' Chart1_GetToolTipText.
    ''' </summary>
    Private xTipsVen(2) As String
    Private xTipsLuc(2) As String

    ''' <summary>
    ''' These are set in xInitializeGraph. The sales points are coloured with mCor1 to mCor3 and the
    ''' profit points with mCor4 to mCor6.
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

    Private Sub PCFGRA_182_Total_Faturas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim xYea, X1 As Object
        xYea = dates.Month(Today)
        xYea = dates.Year(Today)
        ' The default span runs from the first of January of the current year to today.
        X1 = "1/1/" & xYea

        cbFrom.Value = CDate(X1)
        cbTo.Value = Today()
        StartPosition = FormStartPosition.CenterScreen

        Me.btnCopy.Visible = False

        ' Both lists start in code mode, which matches the narrow width set for both boxes below.
        Me.sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            Me.sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()

        Me.sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            Me.sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()

        Me.sCliCode.Width = mWid1
        Me.sVendCode.Width = mWid1

        ' This must run before xShowGraph, because xShowGraph reads the point colours that are
        ' assigned here.
        xInitializeGraph()

        Me.btnCopy.Visible = True
        Chart1.Visible = True
        StartPosition = FormStartPosition.CenterScreen

        If mSmallScreen = True Then
            WindowState = FormWindowState.Maximized
        End If

        ' Totals are computed and drawn once on opening, using the default span and empty filters.
        xCalcFct()
        xShowGraph()

    End Sub

    Private Sub btnRetorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetorna.Click
        Dispose()

    End Sub

    ''' <summary>
    ''' Leaves name mode for the client box. It restores the narrow width and the button position,
    ''' seeks the typed name in the NORVALIA2 order, and replaces the text with that record's
    ''' C_CLIENT code, which is also kept in mCliCode.
    ''' </summary>
    Public Function xPosCli()
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim xWho As String
        xWho = sCliCode.Text
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' The name is padded or cut to 35 characters to match the fixed-width keys of the NORVALIA2
        ' order. For example, "ABC" is followed by 32 spaces.
        sx_Seek(Mid(xWho & Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        Me.sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function

    ''' <summary>
    ''' Leaves name mode for the salesperson box. Unlike xPosCli, it finds the record with an
    ''' sx_Locate scan on A_NAME rather than an index seek, and it keeps the resulting A_CODE only
    ''' in the box.
    ''' </summary>
    Public Function xPosVendCode()
        VendControl.Location = New Point(mLef, mTop2)
        sVendCode.Width = mWid1
        Dim xWho As String, xFound As Object

        xWho = sVendCode.Text
        XUSE(fPCFVEN, "SHARE")
        ' Each quote in the name closes the literal, adds CHR(39) and reopens the literal. For
        ' example, A'B becomes 'A'+CHR(39)+'B' inside the xBase expression.
        sx_Locate("A_NAME = '" & Replace(xWho, "'", "'+CHR(39)+'") & "'", 0, 0)
        xFound = sx_GetString("A_CODE")
        sx_Close()
        sVendCode.Text = xFound
        sVendCode.Refresh()
    End Function

    ''' <summary>
    ''' Moving into the salesperson box while the client box is still wide turns the typed client
    ''' name into its code first.
    ''' </summary>
    Private Sub sVendCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sVendCode.Enter

        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    ''' <summary>
    ''' xCalcFct compares the box texts with F_CLIENT and F_VEND, so both boxes must hold codes.
    ''' When focus reaches the button, any name still shown is converted.
    ''' </summary>
    Private Sub btncalcula_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalcula.GotFocus
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If

        If sVendCode.Width = mWid2 Then
            xPosVendCode()
        End If
    End Sub

    ''' <summary>
    ''' Toggles the client box mode. A narrow box widens and its button moves to mRig. A wide box
    ''' has its name converted back to a code, and focus moves on to the salesperson box. The list
    ''' is then refilled for the new mode.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click

        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            xPosCli()
            sVendCode.Focus()
        End If

        sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        ' The width has already been toggled at this point, so it decides the list to load: codes
        ' in NORVALIA1 order or names in NORVALIA2 order.
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            End While
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()

    End Sub

    ''' <summary>
    ''' Applies the same toggle to the salesperson box, but does not move focus afterwards.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVendCode()
        End If

        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            End While
        Else
            ' No order is set for the name list, so names arrive in whatever order the table is
            ' open with.
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()

    End Sub

    ''' <summary>
    ''' Recalculates and redraws with the current date span and filter boxes.
    ''' </summary>
    Private Sub btnCalcula_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalcula.Click

        Me.btnCopy.Visible = True
        Chart1.Visible = True
        StartPosition = FormStartPosition.CenterScreen

        xCalcFct()
        xShowGraph()

    End Sub

    ''' <summary>
    ''' Sums net sales and profit for three yearly windows, each running from the from date to the
    ''' to date, shifted back by 2, 1 and 0 years. For each window it soft-seeks the window start in
    ''' the PCFFCT3 order and reads forward until the invoice date passes the window end. It
    ''' therefore relies on that order running by invoice date.
    ''' </summary>
    Public Function xCalcFct()
        Dim xFind, xFind1, xFind2, xFind3, xFind4, xFind5 As Object

        Cursor = Cursors.WaitCursor

        ' DTOS gives yyyymmdd text, so window limits are compared as strings. For example, a span
        ' from 1 March to 30 June with a from date in year N gives windows for that span in N-2,
        ' N-1 and N.
        xFind = DTOS(DateAdd(DateInterval.Year, -2, CType(cbFrom.Value, Date)))
        xFind1 = DTOS(DateAdd(DateInterval.Year, -1, CType(cbFrom.Value, Date)))
        xFind2 = DTOS(DateAdd(DateInterval.Year, 0, CType(cbFrom.Value, Date)))

        xFind3 = DTOS(DateAdd(DateInterval.Year, -2, CType(cbTo.Value, Date)))
        xFind4 = DTOS(DateAdd(DateInterval.Year, -1, CType(cbTo.Value, Date)))
        xFind5 = DTOS(DateAdd(DateInterval.Year, 0, CType(cbTo.Value, Date)))

        ' The totals are zeroed so that a repeated calculation does not add to an earlier result.
        TotVen(0) = 0
        TotVen(1) = 0
        TotVen(2) = 0

        TotLuc(0) = 0
        TotLuc(1) = 0
        TotLuc(2) = 0

        XUSE(fPCFFCT, "SHARE")

        Dim xQuery As String
        Dim xValue As Object
        ' The xBase $ operator tests containment. The client and salesperson filters test it both
        ' ways, so they match only when the trimmed field equals the typed text. Quotes are
        ' stripped so the typed text cannot end the literal.
        xQuery = "F_TYPE $ 'FCD$' .AND. F_STATUS $ 'BCX' .AND. DTOS(F_INV_DT) >= '20120101'"
        ' An empty box adds no condition, so all clients or all salespeople are counted.
        If Me.sCliCode.Text <> "" Then
            xQuery = xQuery & ".AND. TRIM(F_CLIENT) $ '" & Replace(Trim(Me.sCliCode.Text), "'", "") & "'" & _
                " .AND. '" & Replace(Trim(Me.sCliCode.Text), "'", "") & "' $ TRIM(F_CLIENT)"
        End If

        If Me.sVendCode.Text <> "" Then
            xQuery = xQuery & ".AND. TRIM(F_VEND) $ '" & Replace(Trim(Me.sVendCode.Text), "'", "") & "'" & _
                " .AND. '" & Replace(Trim(Me.sVendCode.Text), "'", "") & "' $ TRIM(F_VEND)"
        End If

        ' The query is set before the order and the seeks, so the three passes below work over
        ' matching invoices only.
        sx_Query(xQuery)

        sx_SetOrder(sx_TagArea("PCFFCT3"))

        ' Soft seek lets the seek land on the first key after the window start when no invoice
        ' falls exactly on that day.
        sx_SetSoftSeek(-1)
        sx_Seek(xFind)
        If sx_Eof() = 0 Then
            ' mInvDt is the loop's date cursor, held in the same DTOS form as the window limits.
            mInvDt = DTOS(xx_GetDateString(("F_INV_DT")))
        End If

        While mInvDt <= xFind3 And Not sx_Eof()

            Me.Label2.Text = mInvDt
            Label2.Refresh()

            mType = sx_GetString("F_TYPE")
            ' mLiq is the total less VAT. xValue also subtracts F_TOTCUS, which gives the profit.
            mLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
            xValue = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")

            ' Records whose F_MOEDA is "ESC" are divided by mEscEcu, so that they add in the same
            ' unit as the others.
            If sx_GetString("F_MOEDA") = "ESC" Then
                mLiq = mLiq / mEscEcu
                xValue = xValue / mEscEcu
            End If

            ' Type "C" records reduce both totals, and every other type that passes the query adds
            ' to them. For example, an invoice of 1000 net and a "C" record of 200 net leave
            ' TotVen(0) at 800.
            If mType = "C" Then
                TotVen(0) = TotVen(0) - mLiq
                TotLuc(0) = TotLuc(0) - xValue
            Else
                TotVen(0) = TotVen(0) + mLiq
                TotLuc(0) = TotLuc(0) + xValue
            End If

            sx_Skip(1)
            ' The date is re-read after each skip so that the loop condition tests the new record.
            mInvDt = DTOS(xx_GetDateString(("F_INV_DT")))
        End While

        ' The second pass repeats the same steps for the previous year's window and fills index 1.
        sx_SetSoftSeek(-1)
        sx_Seek(xFind1)
        If sx_Eof() = 0 Then
            mInvDt = DTOS(xx_GetDateString(("F_INV_DT")))
        End If

        While mInvDt <= xFind4 And Not sx_Eof()

            Label2.Text = mInvDt
            Label2.Refresh()

            mType = sx_GetString("F_TYPE")
            mLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
            xValue = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
            If sx_GetString("F_MOEDA") = "ESC" Then
                mLiq = mLiq / mEscEcu
                xValue = xValue / mEscEcu
            End If


            If mType = "C" Then
                TotVen(1) = TotVen(1) - mLiq
                TotLuc(1) = TotLuc(1) - xValue
            Else
                TotVen(1) = TotVen(1) + mLiq
                TotLuc(1) = TotLuc(1) + xValue
            End If

            sx_Skip(1)
            mInvDt = DTOS(xx_GetDateString(("F_INV_DT")))
        End While

        ' The third pass covers the from date's own year and fills index 2.
        sx_SetSoftSeek(-1)
        sx_Seek(xFind2)
        If sx_Eof() = 0 Then
            mInvDt = DTOS(xx_GetDateString(("F_INV_DT")))
        End If

        While mInvDt <= xFind5 And Not sx_Eof()

            Label2.Text = mInvDt
            Label2.Refresh()

            mType = sx_GetString("F_TYPE")
            mLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
            xValue = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
            If sx_GetString("F_MOEDA") = "ESC" Then
                mLiq = mLiq / mEscEcu
                xValue = xValue / mEscEcu
            End If

            If mType = "C" Then
                TotVen(2) = TotVen(2) - mLiq
                TotLuc(2) = TotLuc(2) - xValue
            Else
                TotVen(2) = TotVen(2) + mLiq
                TotLuc(2) = TotLuc(2) + xValue
            End If

            sx_Skip(1)
            mInvDt = DTOS(xx_GetDateString(("F_INV_DT")))
        End While

        ' Soft seek is switched back off before closing, and Label2, which showed each date as
        ' progress, is blanked.
        sx_SetSoftSeek(0)
        sx_Close()
        Label2.Text = Space(20)

        Cursor = Cursors.Default

    End Function

    ''' <summary>
    ''' Loads the layout template and adds the company, system and period titles. It sets axis
    ''' fonts, "C0" currency labels on the Y axis, point sizes and the point colour fields. It must
    ''' run before xShowGraph, because xShowGraph reads the colours set here.
    ''' </summary>
    Public Function xInitializeGraph()
        Chart1.LoadTemplate(mPath9 & mTemplate)

        Chart1.Titles.Clear()
        Chart1.Titles.Add(0)
        Chart1.Titles(0).Text = mCompany
        Chart1.Titles(0).Font = New Font("Arial", 12, FontStyle.Bold)
        Chart1.Titles(0).Color = Color.Navy

        Chart1.Titles.Add(1)
        Chart1.Titles(1).Text = "Sistema Dranovik para Windows"
        Chart1.Titles(1).Font = New Font("Arial", 8, FontStyle.Bold)
        Chart1.Titles(1).Color = Color.Black
        Chart1.Titles(1).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(1).Alignment = ContentAlignment.BottomRight

        Chart1.Titles.Add(2)
        ' Mid keeps the first five characters of each picker's text. With a day-first short date,
        ' only day and month show, since the same span repeats in all three years.
        Chart1.Titles(2).Text = "Vendas Ultimos 3 Anos para o período entre " & Mid(cbFrom.Text, 1, 5) & " e " & Mid(cbTo.Text, 1, 5)
        Chart1.Titles(2).Font = New Font("Arial", 12, FontStyle.Bold)
        Chart1.Titles(2).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(2).Alignment = ContentAlignment.BottomCenter

        ' FORMAT THE X Axis Labels
        Chart1.ChartAreas("Default").AxisX.TitleFont = New Font("Times New Roman", 10, FontStyle.Bold)
        Chart1.ChartAreas("Default").AxisX.TitleColor = Color.Navy
        Chart1.ChartAreas("Default").AxisX.LabelStyle.Enabled = True

        Chart1.ChartAreas("Default").AxisY.LabelStyle.Font = New Font("Arial", 8)
        Chart1.ChartAreas("Default").AxisY.LabelStyle.Format = "C0"

        Chart1.Series("Vendas")("PixelPointWidth") = "30"
        Chart1.Series("Vendas")("PixelPointDepth") = "25"
        Chart1.Series("Vendas")("PixelPointGapDepth") = "60"

        Chart1.Series("Lucro")("PixelPointWidth") = "30"
        Chart1.Series("Lucro")("PixelPointDepth") = "25"
        Chart1.Series("Lucro")("PixelPointGapDepth") = "60"

        Chart1.ChartAreas("Default").Area3DStyle.WallWidth = 15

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

        ' MAKE GRAPH LOOK BETTER
        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High


    End Function

    ''' <summary>
    ''' Reloads the template on every call so that a template picked in the popup takes effect. All
    ''' titles and styles are therefore applied again after the reload. It then sets the Y axis
    ''' range, builds the tooltips, binds TotVen and, when opRent is "S", TotLuc to the year labels,
    ''' and colours the points.
    ''' </summary>
    Public Function xShowGraph()
        Chart1.LoadTemplate(mPath9 & mTemplate)

        Chart1.Titles.Clear()
        Chart1.Titles.Add(0)
        Chart1.Titles(0).Text = mCompany
        Chart1.Titles(0).Font = New Font("Arial", 12, FontStyle.Bold)
        Chart1.Titles(0).Color = Color.Navy

        Chart1.Titles.Add(1)
        Chart1.Titles(1).Text = "Sistema Dranovik para Windows"
        Chart1.Titles(1).Font = New Font("Arial", 8, FontStyle.Bold)
        Chart1.Titles(1).Color = Color.Black
        Chart1.Titles(1).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(1).Alignment = ContentAlignment.BottomRight

        Chart1.Titles.Add(2)
        Chart1.Titles(2).Font = New Font("Arial", 12, FontStyle.Bold)
        Chart1.Titles(2).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(2).Alignment = ContentAlignment.BottomCenter

        ' FORMAT THE X Axis Labels
        Chart1.ChartAreas("Default").AxisX.TitleFont = New Font("Times New Roman", 10, FontStyle.Bold)
        Chart1.ChartAreas("Default").AxisX.TitleColor = Color.Navy

        If mLegendas = True Then
            Chart1.Legends("Default").Enabled = True
        Else
            Chart1.Legends("Default").Enabled = False
        End If

        Chart1.Titles(2).Text = "Vendas Ultimos 3 Anos para o período entre " & Mid(cbFrom.Text, 1, 5) & " e " & Mid(cbTo.Text, 1, 5)

        ' With labels on, values show above the points in "###,###" format, tilted by -30 degrees.
        If mLabels = True Then
            Chart1.Series("Vendas").LabelFormat = "###,###"
            Chart1.Series("Vendas").FontAngle = -30
            Chart1.Series("Vendas").ShowLabelAsValue = True

            Chart1.Series("Lucro").LabelFormat = "###,###"
            Chart1.Series("Lucro").FontAngle = -30
            Chart1.Series("Lucro").ShowLabelAsValue = True
        Else
            Chart1.Series("Vendas").ShowLabelAsValue = False
            Chart1.Series("Lucro").ShowLabelAsValue = False
        End If

        ' 3D follows m3D here, but the "Cilindro" branch below forces it on whatever m3D holds.
        If m3D = True Then
            Chart1.ChartAreas("Default").Area3DStyle.Enable3D = True
        Else
            Chart1.ChartAreas("Default").Area3DStyle.Enable3D = False
        End If

        ' Any value not matched goes to the Else branch, including "Circular", which the popup can
        ' set. That branch only shows the value in a message box and keeps the series type from
        ' the template.
        If mGraphType = "Barras" Then
            Chart1.Series("Vendas").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            Chart1.Series("Vendas")("DrawingStyle") = "Default"
            Chart1.Series("Lucro").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            Chart1.Series("Lucro")("DrawingStyle") = "Default"
        ElseIf mGraphType = "Cilindro" Then
            If m3D = False Then
                Chart1.ChartAreas("Default").Area3DStyle.Enable3D = True
            End If
            Chart1.Series("Vendas").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            Chart1.Series("Vendas")("DrawingStyle") = "Cylinder"
            Chart1.Series("Lucro").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            Chart1.Series("Lucro")("DrawingStyle") = "Cylinder"
        ElseIf mGraphType = "Linha" Then
            Chart1.Series("Vendas").Type = Dundas.Charting.WinControl.SeriesChartType.Line
            Chart1.Series("Lucro").Type = Dundas.Charting.WinControl.SeriesChartType.Line
        ElseIf mGraphType = "Area" Then
            Chart1.Series("Vendas").Type = Dundas.Charting.WinControl.SeriesChartType.Area
            Chart1.Series("Lucro").Type = Dundas.Charting.WinControl.SeriesChartType.Area
        ElseIf mGraphType = "Curva" Then
            Chart1.Series("Vendas").Type = Dundas.Charting.WinControl.SeriesChartType.Spline
            Chart1.Series("Lucro").Type = Dundas.Charting.WinControl.SeriesChartType.Spline
        Else
            MsgBox(mGraphType)
        End If

        ' Frame names map to border skins in the same way. Any unmatched name is only shown in a
        ' message box.
        If mFrame = "Emboss" Then
            Chart1.BorderSkin.SkinStyle = BorderSkinStyle.Emboss
        ElseIf mFrame = "Destacado" Then
            Chart1.BorderSkin.SkinStyle = BorderSkinStyle.Raised
        ElseIf mFrame = "Cavado" Then
            Chart1.BorderSkin.SkinStyle = BorderSkinStyle.Sunken
        ElseIf mFrame = "Arredondado" Then
            Chart1.BorderSkin.SkinStyle = BorderSkinStyle.FrameTitle5
        ElseIf mFrame = "Quadrado" Then
            Chart1.BorderSkin.SkinStyle = BorderSkinStyle.FrameTitle3
        ElseIf mFrame = "ArredondadoInt" Then
            Chart1.BorderSkin.SkinStyle = BorderSkinStyle.FrameTitle4
        Else
            MsgBox(mFrame)
        End If

        ' The axis limits come from the sales totals only. The maximum starts at 0 and takes the
        ' largest positive total, and the minimum takes the most negative one, or stays at 0.
        Dim mMaxValue, mMinValue As Object
        Dim xYea1, xYea2, xYea3 As Object
        mMaxValue = 0
        mMinValue = 0

        If TotVen(0) > mMaxValue Then
            mMaxValue = TotVen(0)
        End If
        If TotVen(1) > mMaxValue Then
            mMaxValue = TotVen(1)
        End If
        If TotVen(2) > mMaxValue Then
            mMaxValue = TotVen(2)
        End If

        If TotVen(0) < mMinValue Then
            mMinValue = TotVen(0)
        End If
        If TotVen(1) < mMinValue Then
            mMinValue = TotVen(1)
        End If

        If TotVen(2) < mMinValue Then
            mMinValue = TotVen(2)
        End If

        ' Column labels are years. A from date in year N gives N-2, N-1 and N, matching TotVen
        ' indexes 0 to 2.
        xYea1 = CDate(cbFrom.Value).Year - 2
        xYea2 = CDate(cbFrom.Value).Year - 1
        xYea3 = CDate(cbFrom.Value).Year - 0

        xTipsVen(0) = "Vendas " & xYea1 & vbNewLine & Format(TotVen(0), "###,###,###") & " €"
        xTipsVen(1) = "Vendas " & xYea2 & vbNewLine & Format(TotVen(1), "###,###,###") & " €"
        xTipsVen(2) = "Vendas " & xYea3 & vbNewLine & Format(TotVen(2), "###,###,###") & " €"

        ' In VB, And binds tighter than Or. Profit tooltips are therefore blank when opRent is
        ' "N", or when the trimmed mContrib and mOper both equal the values given.
        If opRent = "N" Or
            Trim(mContrib) = "999999990" And mOper = "USR1" Then
            xTipsLuc(0) = ""
            xTipsLuc(1) = ""
            xTipsLuc(2) = ""
        Else
            xTipsLuc(0) = "Lucro " & xYea1 & vbNewLine & Format(TotLuc(0), "###,###,###") & " €"
            xTipsLuc(1) = "Lucro " & xYea2 & vbNewLine & Format(TotLuc(1), "###,###,###") & " €"
            xTipsLuc(2) = "Lucro " & xYea3 & vbNewLine & Format(TotLuc(2), "###,###,###") & " €"
        End If

        ' The maximum adds 10% headroom and truncates, so 123456.7 gives Int(135802.37) = 135802.
        ' With no positive sales, the maximum is fixed at 10000 so the axis still has a range.
        If mMaxValue = 0 Then
            mMaxValue = 10000
        Else
            mMaxValue = Int(mMaxValue * 1.1)

        End If

        Chart1.ChartAreas("Default").AxisY.Minimum = mMinValue
        Chart1.ChartAreas("Default").AxisY.Maximum = mMaxValue

        Chart1.Series("Vendas")("PixelPointWidth") = "80"
        Chart1.Series("Lucro")("PixelPointWidth") = "80"

        ' An interval of 1 gives one axis label per year column.
        Chart1.ChartAreas("Default").AxisX.Interval = 1

        Dim xYe As String()
        ' The year numbers are stored as strings in the array that is bound as the X values of
        ' both series.
        xYe = New String() {xYea1, xYea2, xYea3}


        Chart1.Series("Vendas").Points.DataBindXY(xYe, TotVen)
        If opRent = "S" Then
            Chart1.Series("Lucro").Points.DataBindXY(xYe, TotLuc)
        End If

        ' Points exist only after binding, so the colouring has to follow the binding.
        Chart1.Series("Vendas").Points(0).Color = mCor1
        Chart1.Series("Vendas").Points(1).Color = mCor2
        Chart1.Series("Vendas").Points(2).Color = mCor3

        Chart1.Series("Lucro").Points(0).Color = mCor4
        Chart1.Series("Lucro").Points(1).Color = mCor5
        Chart1.Series("Lucro").Points(2).Color = mCor6

        Chart1.DataBind()
        Chart1.Refresh()

    End Function

    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy.Click

        ' A memory stream keeps the copy off disk. The bitmap built from it goes to the clipboard,
        ' ready to be pasted elsewhere.
        Dim ms As New System.IO.MemoryStream          'to store the image, create a new memory stream
        Chart1.SaveAsImage(ms, Imaging.ImageFormat.Bmp)  'Save the image as a BMP to MemoryStream
        System.Windows.Forms.Clipboard.SetDataObject(New Bitmap(ms))  'write the bitmap to the clipboard

    End Sub

    ''' <summary>
    ''' Resets all six point colours, then highlights the hovered point in translucent teal (alpha
    ''' 120) and returns the matching text from xTipsVen or xTipsLuc by point index. Because the
    ''' colours are reset on every hover over a point, only one point is highlighted at a time.
    ''' </summary>
    Private Sub Chart1_GetToolTipText(ByVal sender As Object, ByVal e As Dundas.Charting.WinControl.ToolTipEventArgs) Handles Chart1.GetToolTipText

        Dim i As Object
        Dim xTips As String
        Dim xCorHigh As Color = Color.FromArgb(120, 0, 155, 155)

        Select Case e.HitTestResult.ChartElementType

            Case Dundas.Charting.WinControl.ChartElementType.DataPoint

                i = e.HitTestResult.PointIndex
                xTips = e.HitTestResult.Series.Name

                Chart1.Series("Vendas").Points(0).Color = mCor1
                Chart1.Series("Vendas").Points(1).Color = mCor2
                Chart1.Series("Vendas").Points(2).Color = mCor3
                Chart1.Series("Lucro").Points(0).Color = mCor4
                Chart1.Series("Lucro").Points(1).Color = mCor5
                Chart1.Series("Lucro").Points(2).Color = mCor6

                If xTips = "Vendas" Then
                    e.Text = xTipsVen(i)
                    Chart1.Series("Vendas").Points(i).Color = xCorHigh
                Else
                    e.Text = xTipsLuc(i)
                    Chart1.Series("Lucro").Points(i).Color = xCorHigh
                End If

        End Select

    End Sub

    Private Sub sPopup_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles sPopup.ToolClick


        ' Template keys pick a layout file, and the other keys set the chart type, frame, 3D,
        ' value labels or legends.
        Select Case e.Tool.Key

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

        ' Only the display is rebuilt from the stored totals. Totals change only through xCalcFct.
        xShowGraph()

    End Sub

    ''' <summary>
    ''' mouseDownPoint being Point.Empty means no drag is in progress. The two angles hold the view
    ''' as it was when the button went down.
    ''' </summary>
    Private mouseDownPoint As Point = Point.Empty
    Private origYAngle As Integer = 0
    Private origXAngle As Integer = 0

    Private Sub chart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseDown
        Chart1.Cursor = System.Windows.Forms.Cursors.NoMove2D


        ' Storing the press point and the starting angles lets each move be measured from where
        ' the drag began, not from the previous move event.
        mouseDownPoint = New Point(e.X, e.Y)
        origYAngle = Chart1.ChartAreas(0).Area3DStyle.YAngle
        origXAngle = Chart1.ChartAreas(0).Area3DStyle.XAngle

    End Sub

    Private Sub chart1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseUp
        Chart1.Cursor = System.Windows.Forms.Cursors.Default
        mouseDownPoint = Point.Empty

    End Sub

    ''' <summary>
    ''' A horizontal drag turns YAngle and a vertical drag turns XAngle, one degree per pixel of
    ''' distance from the press point. Stepping a degree at a time lets the angles wrap: Y goes from
    ''' 180 to -179, and X goes from 90 to -89.
    ''' </summary>
    Private Sub chart1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseMove
        If Not mouseDownPoint.IsEmpty Then
            Dim deltaY As Integer = mouseDownPoint.X - e.X
            Dim yAngle As Integer = origYAngle


            Dim i As Integer = 0
            ' Example: from 175 with a drag 10 pixels to the left, deltaY is 10. Five steps reach
            ' 180, the sixth wraps to -179, and the angle ends at -175.
            While i <> deltaY
                If deltaY > 0 Then
                    If yAngle >= 180 Then yAngle = -180
                    yAngle += 1
                Else

                    If yAngle <= -180 Then yAngle = 180
                    yAngle -= 1
                End If


                If deltaY > 0 Then
                    i += 1
                Else
                    i -= 1
                End If

            End While

            Chart1.ChartAreas(0).Area3DStyle.YAngle = yAngle

            ' deltaX is positive when the mouse is dragged downward, which raises XAngle.
            Dim deltaX As Integer = e.Y - mouseDownPoint.Y
            Dim xAngle As Integer = origXAngle


            i = 0
            While i <> deltaX
                If deltaX > 0 Then
                    If xAngle >= 90 Then xAngle = -90
                    xAngle += 1
                Else
                    If xAngle <= -90 Then xAngle = 90
                    xAngle -= 1
                End If

                If deltaX > 0 Then
                    i += 1
                Else
                    i -= 1
                End If
            End While

            Chart1.ChartAreas(0).Area3DStyle.XAngle = xAngle

            ' Invalidate followed by Update repaints the chart immediately, so the view turns
            ' while the mouse moves.
            Chart1.Invalidate()
            Chart1.Update()




        End If

    End Sub

End Class
