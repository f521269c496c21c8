' Sums document values from the entries table over one date window in the chosen year and the same
' window in each of the two previous years. It shows the net and VAT totals as stacked bars and in
' labels. On load, the form sets the range from the first of the current month to today and fills
' the supplier list from the supplier table. It then runs xCalcCompras, and the Calcula button
' runs it again. TotCompras and TotIva carry the results from the reading loops to the labels and
' chart. The Copy button places the rendered chart on the clipboard.
Imports System.IO
Imports System.Drawing.Imaging
Imports Apollo.ApolloAPI

Public Class PCF281_Total_Compras
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Index 0 holds the window two years back, 1 the previous year and 2 the selected range. Both
	''' arrays are zeroed and refilled on every xCalcCompras run and bound as Y values in this
	''' order.
	''' </summary>
	Dim TotCompras(2) As Double
	Dim TotIva(2) As Double

	Dim mCor0 As System.Drawing.Color
	Dim mCor1 As System.Drawing.Color
	Dim mCor2 As System.Drawing.Color
	Dim mCor3 As System.Drawing.Color
	Dim mCor4 As System.Drawing.Color
	Dim mCor5 As System.Drawing.Color
	Dim mCor6 As System.Drawing.Color
	Dim mCor7 As System.Drawing.Color
	Dim mCor8 As System.Drawing.Color
    Dim mCor9 As System.Drawing.Color

    Private Sub PCF281_Total_Compras_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Builds "1/M/YYYY" and converts it with CType, so the result depends on the current
        ' culture reading day first.
        Dim XMm = VFPToolkit.dates.Month(Today)
        Dim xAAAA = VFPToolkit.dates.Year(Today)
        Dim xString = "1/" & XMm & "/" & xAAAA
        cbFrom.Value = CType(xString, Date)
        cbTo.Value = Today

        ' When mContrib equals this fixed value, sGR starts ticked, which adds type G to the
        ' document filter in xCalcCompras.
        If Trim(mContrib) = "502884347" Then
            sGR.Checked = True
        End If

        sForCode.Items.Clear()

        ' Reads F_SUPPLIER from every record in PCFFOR1 order into the combo, then closes the
        ' table before xCalcCompras opens the entries table.
        DranovikX.XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_GoTop()
        Do While sx_Eof = 0
            sForCode.Items.Add(sx_GetString("F_SUPPLIER"))
            sx_Skip(1)
        Loop
        sx_Close()

        xCalcCompras()

    End Sub

    Private Sub btnRetorna_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRetorna.Click

        Me.Dispose()

    End Sub

    Private Sub btnCalcula_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalcula.Click

        xCalcCompras()

    End Sub

    ''' <summary>
    ''' Returns no value; callers use it only for its effects on the arrays, labels and chart.
    ''' </summary>
    Public Function xCalcCompras()

        ' Clearing first keeps repeated runs from stacking duplicate titles.
        Chart1.Titles.Clear()

        Chart1.Titles.Add(0)
        Chart1.Titles(0).Text = mCompany
        Chart1.Titles(0).Font = New System.Drawing.Font("Arial", 10, Drawing.FontStyle.Bold)
        Chart1.Titles(0).Color = Color.Navy

        Chart1.Titles.Add(1)
        Chart1.Titles(1).Text = "Sistema Dranovik para Windows"
        Chart1.Titles(1).Font = New System.Drawing.Font("Arial", 8, Drawing.FontStyle.Bold)
        Chart1.Titles(1).Color = Color.Black
        Chart1.Titles(1).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(1).Alignment = ContentAlignment.BottomRight

        Chart1.Titles.Add(2)
        ' Mid(...,1,5) keeps the first five characters of each date's text, which is day and month
        ' in a day-first format.
        mMsg = "Compras Ultimos 3 Anos para o período entre " & Mid(cbFrom.Text, 1, 5) & " e " & Mid(cbTo.Text, 1, 5)
        If Trim(sForCode.Text) <> "" Then
            mMsg = mMsg & vbCrLf & "Fornecedor: " & sForCode.Text
        End If
        Chart1.Titles(2).Text = mMsg
        Chart1.Titles(2).Font = New System.Drawing.Font("Arial", 8, Drawing.FontStyle.Bold)
        Chart1.Titles(2).Docking = Dundas.Charting.WinControl.Docking.Top
        Chart1.Titles(2).Alignment = ContentAlignment.BottomCenter

        ' DTOS yields YYYYMMDD text, so plain string comparison orders dates chronologically. Each
        ' xANt/xATu pair is the selected window shifted back 0, 1 or 2 years.
        Dim xANt_20 = DTOS(DateAdd(DateInterval.Year, -2, cbFrom.Value))
        Dim xANt_10 = DTOS(DateAdd(DateInterval.Year, -1, cbFrom.Value))
        Dim xANt_00 = DTOS(DateAdd(DateInterval.Year, 0, cbFrom.Value))

        Dim xATu_20 = DTOS(DateAdd(DateInterval.Year, -2, cbTo.Value))
        Dim xATu_10 = DTOS(DateAdd(DateInterval.Year, -1, cbTo.Value))
        Dim xATu_00 = DTOS(DateAdd(DateInterval.Year, 0, cbTo.Value))

        'Tratamento dos dados

        TotCompras(0) = 0
        TotCompras(1) = 0
        TotCompras(2) = 0

        TotIva(0) = 0
        TotIva(1) = 0
        TotIva(2) = 0

        XUSE(fPCFENT, "SHARE")

        Dim xFor
        Dim xQuery As String

        If sGR.Checked Then
            ' In the filter, $ tests whether F_TYPE occurs in the quoted string, so only types F,
            ' C and D pass, plus G when sGR is ticked. Invoices dated before 2000 are also
            ' excluded.
            xQuery = "F_TYPE $ 'FCD$G' .AND. DTOS(F_INV_DT) >= '20000101'"
        Else
            xQuery = "F_TYPE $ 'FCD$' .AND. DTOS(F_INV_DT) >= '20000101'"
        End If

        sx_Query(xQuery)

        ' Each loop seeks a start date on this tag and stops at the first date past its window
        ' end, so it relies on PCFENT3 being ordered by invoice date.
        sx_SetOrder(sx_TagArea("PCFENT3"))
        ' Soft seek lands on the next higher key when no record has the exact start date.
        sx_SetSoftSeek(-1)
        sx_Seek(xANt_20)
        ' On EOF, mInvDt keeps its earlier value, but the Not sx_Eof() test still stops the loop
        ' at once.
        If sx_Eof = 0 Then
            mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
        End If
        Do While mInvDt <= xATu_20 And Not sx_Eof()
            xFor = True
            ' An empty supplier combo includes every record; otherwise F_CLIENT must match the
            ' combo text exactly.
            If Trim(sForCode.Text) <> "" And sForCode.Text <> sx_GetString("F_CLIENT") Then
                xFor = False
            End If
            If xFor = True Then
                ' Shows the date being read as progress; Refresh repaints the label while the loop
                ' blocks the UI thread.
                Label2.Text = mInvDt
                Label2.Refresh()

                mType = sx_GetString("F_TYPE")
                ' Net is F_TOTLIQ minus F_IVA, and both parts are divided by F_CAMBIO. For
                ' example, 1230 total with 230 VAT and rate 1 gives 1000 net and 230 VAT. Records
                ' in ESC are further divided by mEscEcu.
                mLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                Dim mIva = sx_GetDouble("F_IVA")

                mLiq /= sx_GetDouble("F_CAMBIO")
                mIva /= sx_GetDouble("F_CAMBIO")

                If sx_GetString("F_MOEDA") = "ESC" Then
                    mLiq /= mEscEcu
                    mIva /= mEscEcu
                End If
                ' Type C documents reduce the totals; every other passing type adds to them.
                If mType = "C" Then
                    TotCompras(0) -= mLiq
                    TotIva(0) -= mIva
                Else
                    TotCompras(0) += mLiq
                    TotIva(0) += mIva
                End If
            End If
            sx_Skip(1)
            mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
            ' Moving past the last record forces EOF, ending the loop once the date leaves the
            ' window.
            If mInvDt > xATu_20 Then
                sx_GoBottom()
                sx_Skip(1)
            End If
        Loop

        ' Second window, one year back, accumulated into index 1 with the same rules.
        sx_SetSoftSeek(-1)
        sx_Seek(xANt_10)
        If sx_Eof = 0 Then
            mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
        End If
        Do While mInvDt <= xATu_10 And Not sx_Eof()
            xFor = True
            If Trim(sForCode.Text) <> "" And sForCode.Text <> sx_GetString("F_CLIENT") Then
                xFor = False
            End If
            If xFor = True Then
                Label2.Text = mInvDt
                Label2.Refresh()

                mType = sx_GetString("F_TYPE")
                mLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                Dim mIva = sx_GetDouble("F_IVA")
                mLiq /= sx_GetDouble("F_CAMBIO")
                mIva /= sx_GetDouble("F_CAMBIO")
                If sx_GetString("F_MOEDA") = "ESC" Then
                    mLiq /= mEscEcu
                    mIva /= mEscEcu
                End If
                If mType = "C" Then
                    TotCompras(1) -= mLiq
                    TotIva(1) -= mIva
                Else
                    TotCompras(1) += mLiq
                    TotIva(1) += mIva
                End If
            End If
            sx_Skip(1)
            mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
            If mInvDt > xATu_10 Then
                sx_GoBottom()
                sx_Skip(1)
            End If
        Loop

        ' Third window, the selected range itself, accumulated into index 2.
        sx_SetSoftSeek(-1)
        sx_Seek(xANt_00)
        If sx_Eof = 0 Then
            mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
        End If
        Do While mInvDt <= xATu_00 And Not sx_Eof()
            xFor = True
            If Trim(sForCode.Text) <> "" And sForCode.Text <> sx_GetString("F_CLIENT") Then
                xFor = False
            End If
            If xFor = True Then
                Label2.Text = mInvDt
                Label2.Refresh()

                mType = sx_GetString("F_TYPE")
                mLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                Dim mIva = sx_GetDouble("F_IVA")
                mLiq /= sx_GetDouble("F_CAMBIO")
                mIva /= sx_GetDouble("F_CAMBIO")
                If sx_GetString("F_MOEDA") = "ESC" Then
                    mLiq /= mEscEcu
                    mIva /= mEscEcu
                End If
                If mType = "C" Then
                    TotCompras(2) -= mLiq
                    TotIva(2) -= mIva
                Else
                    TotCompras(2) += mLiq
                    TotIva(2) += mIva
                End If

            End If
            sx_Skip(1)
            mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
            If mInvDt > xATu_00 Then
                sx_GoBottom()
                sx_Skip(1)
            End If
        Loop

        ' Soft seek is switched off again before the table is closed.
        sx_SetSoftSeek(0)

        sx_Close()

        Label2.Text = Space(20)

        Me.Cursor = Cursors.Default

        ' These locals shadow the labels' names: label Ano1 shows the selected year and Ano3 the
        ' year two years earlier.
        Dim Ano0 = CDate(cbFrom.Value).Year - 0
        Dim Ano1 = CDate(cbFrom.Value).Year - 1
        Dim Ano2 = CDate(cbFrom.Value).Year - 2

        Me.Ano1.Text = Ano0
        Me.Ano2.Text = Ano1
        Me.Ano3.Text = Ano2

        ' Label order is reversed against the arrays: Tot1 shows index 2, the selected range.
        Tot1.Text = Format(TotCompras(2), "###,###,##0") & " €"
        Tot2.Text = Format(TotCompras(1), "###,###,##0") & " €"
        Tot3.Text = Format(TotCompras(0), "###,###,##0") & " €"

        ' VAT and gross labels are filled except when mContrib equals this fixed value and mOper
        ' is "OPRX". A gross label is updated only when its net total is nonzero and otherwise
        ' keeps its previous text.
        If Not (Trim(mContrib) = "502884347" And mOper = "OPRX") Then
            Iva1.Text = Format(TotIva(2), "###,###,##0") & " €"
            Iva2.Text = Format(TotIva(1), "###,###,##0") & " €"
            Iva3.Text = Format(TotIva(0), "###,###,##0") & " €"

            If TotCompras(2) <> 0 Then
                Pct1.Text = Format(TotIva(2) + TotCompras(2), "###,###,##0") & " €"
            End If
            If TotCompras(1) <> 0 Then
                Pct2.Text = Format(TotIva(1) + TotCompras(1), "###,###,##0") & " €"
            End If

            If TotCompras(0) <> 0 Then
                Pct3.Text = Format(TotIva(0) + TotCompras(0), "###,###,##0") & " €"
            End If
        End If

        ' The Y minimum stays 0 unless some total is negative from credits. The maximum gets 10%
        ' headroom, so a peak of 50000 gives 55000, or it becomes 10000 when no total is positive.
        Dim xValorMenor = 0
        Dim xTotMaior = 0

        If TotCompras(0) > xTotMaior Then xTotMaior = TotCompras(0)
        If TotCompras(1) > xTotMaior Then xTotMaior = TotCompras(1)
        If TotCompras(2) > xTotMaior Then xTotMaior = TotCompras(2)

        If TotCompras(0) < xValorMenor Then xValorMenor = TotCompras(0)
        If TotCompras(1) < xValorMenor Then xValorMenor = TotCompras(1)
        If TotCompras(2) < xValorMenor Then xValorMenor = TotCompras(2)

        If xTotMaior = 0 Then
            xTotMaior = 10000
        Else
            xTotMaior = Int(xTotMaior * 1.1)
        End If

        Chart1.ChartAreas("Default").AxisY.Minimum = xValorMenor
        Chart1.ChartAreas("Default").AxisY.Maximum = xTotMaior

        ' The Y axis is hidden because the values are shown as point labels instead.
        Chart1.ChartAreas("Default").AxisY.Enabled = Dundas.Charting.WinControl.AxisEnabled.[False]

        Chart1.Series("Compras").Type = Dundas.Charting.WinControl.SeriesChartType.StackedBar
        Chart1.Series("Compras")("DrawingStyle") = "Default"

        Chart1.Series("Iva").Type = Dundas.Charting.WinControl.SeriesChartType.StackedBar
        Chart1.Series("Iva")("DrawingStyle") = "Default"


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

        ' Set Chart control antialiasing properties.
        '

        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High

        ' Set Series point values formating and show labels
        '
        Chart1.Series("Compras").LabelFormat = "##,###,###"
        Chart1.Series("Compras").ShowLabelAsValue = True

        Chart1.Series("Iva").LabelFormat = "##,###,###"
        Chart1.Series("Iva").ShowLabelAsValue = True

        ' Labels run from oldest to newest, matching array indices 0 to 2.
        Dim xx() As String = {Ano2, Ano1, Ano0}

        Chart1.Series("Compras").Points.DataBindXY(xx, TotCompras)
        Chart1.Series("Iva").Points.DataBindXY(xx, TotIva)

        Chart1.DataBind()
        Chart1.Refresh()

    End Function

    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy.Click

        ' Renders the chart into memory as a BMP, then decodes it into a Bitmap for the clipboard.
        Dim Stream As New MemoryStream
        Chart1.SaveAsImage(Stream, ImageFormat.Bmp)
        Dim bmp As New Bitmap(Stream)
        Clipboard.SetDataObject(bmp)

    End Sub

End Class
