' Computes net sales and margin totals for the same day-and-month window in the year of cbFrom and
' in each of the two years before it, reading invoice records through the sx_ cursor calls, then
' shows them in labels and a stacked bar chart. Load sets the default window to the first of the
' current month through today and runs xCalcFct, and the calculate button runs it again. xCalcFct
' opens and filters the table, scans each year's window in turn into the TotVen and TotLuc arrays,
' closes the table, and then fills the labels and chart from those arrays. The copy button puts
' the chart image on the clipboard.
Option Explicit On

Imports VFPToolkit.convert
Imports VFPToolkit.strings
Imports VFPToolkit.dates
Imports VFPToolkit.data
Imports System.IO
Imports System.XML
Imports Microsoft.VisualBasic
Imports Apollo
Imports Infragistics.Win.UltraWinEditors

Public Class PCFGRA_181_Total_Vendas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Net sales per year (F_TOTLIQ less F_IVA). Index 0 is two years before cbFrom's year, 1 is
    ''' the year before, and 2 is cbFrom's year. The same order is used for the chart categories.
    ''' </summary>
    Dim TotVen(2) As Double
    ''' <summary>
    ''' Margin per year (F_TOTLIQ less F_IVA less F_TOTCUS), indexed like TotVen.
    ''' </summary>
    Dim TotLuc(2) As Double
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

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub PCFGRA_181_Total_Vendas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim zAno As Object
        Dim zMes As Object
        Dim zData As Object

        zMes = Month(Today())
        zAno = Year(Today())

        ' The string is day/month/year, and CDate reads it according to the current culture's date
        ' order.
        zData = "1/" & zMes & "/" & zAno

        cbFrom.Value = CDate(zData)
        cbTo.Value = Today()

        ' With this mContrib value, sGR starts checked, which widens the record filter in xCalcFct
        ' to G-type records.
        If Trim(mContrib) = "500000000" Then sGR.Checked = True

        xCalcFct()
        If mSmallScreen Then Me.WindowState = FormWindowState.Maximized

    End Sub


    Private Sub btnRetorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetorna.Click
        Me.Dispose()
    End Sub

    Private Sub btnCalcula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcula.Click
        xCalcFct()

    End Sub

    ''' <summary>
    ''' Rebuilds the titles, recomputes all six totals from the table, and rebinds the chart. It can
    ''' be rerun at any time because it resets the totals and closes the table before it returns.
    ''' </summary>
    Function xCalcFct()
        Chart1.Titles.Clear()
        Chart1.Titles.Add(0)
        Chart1.Titles(0).Text = mCompany
        Chart1.Titles(0).Font = New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Bold)

        Chart1.Titles(0).Color = Color.Navy
        Chart1.Titles.Add(1)
        Chart1.Titles(1).Text = "Sistema Lasernet para Windows"
        Chart1.Titles(1).Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)

        Chart1.Titles(1).Color = Color.Black
        Chart1.Titles(1).Docking = 2
        Chart1.Titles(1).Alignment = ContentAlignment.BottomRight

        Chart1.Titles.Add(2)
        ' Takes the first five characters of each box's text, which are day and month when the
        ' text is in dd/mm/yyyy form.
        Chart1.Titles(2).Text = "Vendas Ultimos 3 Anos para o período entre " & Mid(cbFrom.Text, 1, 5) & " e " & Mid(cbTo.Text, 1, 5)
        Chart1.Titles(2).Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Chart1.Titles(2).Docking = 0
        Chart1.Titles(2).Alignment = ContentAlignment.BottomCenter

        Me.Cursor = Cursors.WaitCursor

        ' Both window ends are shifted back 2, 1 and 0 years and turned by DTOS into yyyymmdd
        ' strings, so they compare as text in date order. For example, a window of 5 to 20 March
        ' gives three windows of 5 to 20 March, one in each year.
        Dim zInvDtDe = DTOS(DateAdd(DateInterval.Year, -2, CDate(cbFrom.Value)))
        Dim zInvDtDo = DTOS(DateAdd(DateInterval.Year, -1, CDate(cbFrom.Value)))
        Dim zInvDtAte = DTOS(DateAdd(DateInterval.Year, 0, CDate(cbFrom.Value)))
        Dim zInvDeB = DTOS(DateAdd(DateInterval.Year, -2, CDate(cbTo.Value)))
        Dim zInvDoB = DTOS(DateAdd(DateInterval.Year, -1, CDate(cbTo.Value)))
        Dim zInvAteB = DTOS(DateAdd(DateInterval.Year, 0, CDate(cbTo.Value)))

        ' The totals are fields, so they must be zeroed or a rerun would add onto the previous
        ' results.
        TotVen(0) = 0
        TotVen(1) = 0
        TotVen(2) = 0
        TotLuc(0) = 0
        TotLuc(1) = 0
        TotLuc(2) = 0

        XUSE(fPCFFCT, "SHARE")

        Dim zMacro As String
        ' Both filters keep only types contained in 'FCD$' with status B, C or X, plus invoices on
        ' or after a fixed date. When sGR is checked, type G with status B is also included.
        If sGR.Checked Then
            zMacro = "((F_TYPE $ 'FCD$' .AND. F_STATUS $ 'BCX') .OR. (F_TYPE = 'G' .AND. F_STATUS = 'B')) .AND. (DTOS(F_INV_DT) >= '20120101')"
        Else
            zMacro = "F_TYPE $ 'FCD$' .AND. F_STATUS $ 'BCX' .AND. DTOS(F_INV_DT) >= '20120101'"
        End If
        sx_Query(zMacro)


        ' The date-string seek and the stop tests below rely on this index running in F_INV_DT
        ' order.
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        ' Soft seek places the cursor on the first record at or after the key when there is no
        ' exact match.
        sx_SetSoftSeek(-1)

        sx_Seek(zInvDtDe)
        ' When the seek ends at Eof, mInvDt keeps its earlier value, but the loop still does not
        ' run because of the Eof test.
        If sx_Eof() = False Then
            mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
        End If


        Dim zTotCus

        ' Status X records pass the filter but are not summed here. Type C records subtract. For
        ' example, a total of 123 with IVA 23 and cost 60 adds 100 to sales and 40 to margin, or
        ' subtracts both for type C.
        Do While (mInvDt <= zInvDeB) And Not (sx_Eof())
            If sx_GetString("F_STATUS") <> "X" Then
                Me.Label2.Text = mInvDt
                Me.Label2.Refresh()
                mType = sx_GetString("F_TYPE")
                mLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                zTotCus = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
                ' Amounts in ESC records are divided by mEscEcu before they are added, so all
                ' records are summed in one unit.
                If sx_GetString("F_MOEDA") = "ESC" Then
                    mLiq = mLiq / mEscEcu
                    zTotCus = zTotCus / mEscEcu
                End If

                If mType = "C" Then
                    TotVen(0) = TotVen(0) - mLiq
                    TotLuc(0) = TotLuc(0) - zTotCus
                Else
                    TotVen(0) = TotVen(0) + mLiq
                    TotLuc(0) = TotLuc(0) + zTotCus
                End If
            End If
            sx_Skip(1)
            ' Once the next record's date passes the upper bound, GoBottom followed by Skip(1)
            ' forces Eof, which ends the loop.
            mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
            If mInvDt > zInvDeB Then
                sx_GoBottom()
                sx_Skip(1)
            End If
        Loop

        ' Each year needs its own seek, because its window lies in a different part of the date
        ' order.
        sx_SetSoftSeek(-1)
        sx_Seek(zInvDtDo)
        If sx_Eof() = False Then
            mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
        End If

        Do While (mInvDt <= zInvDoB) And Not (sx_Eof())
            If sx_GetString("F_STATUS") <> "X" Then
                Me.Label2.Text = mInvDt
                Me.Label2.Refresh()
                mType = sx_GetString("F_TYPE")
                mLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                zTotCus = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
                If sx_GetString("F_MOEDA") = "ESC" Then
                    mLiq = mLiq / mEscEcu
                    zTotCus = zTotCus / mEscEcu
                End If

                If mType = "C" Then
                    TotVen(1) = TotVen(1) - mLiq
                    TotLuc(1) = TotLuc(1) - zTotCus
                Else
                    TotVen(1) = TotVen(1) + mLiq
                    TotLuc(1) = TotLuc(1) + zTotCus
                End If
            End If
            sx_Skip(1)
            mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
            If mInvDt > zInvDoB Then
                sx_GoBottom()
                sx_Skip(1)
            End If
        Loop

        ' Scans the window in cbFrom's own year into index 2.
        sx_SetSoftSeek(-1)
        sx_Seek(zInvDtAte)
        If sx_Eof() = False Then
            mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
        End If

        Do While (mInvDt <= zInvAteB) And Not (sx_Eof())
            If sx_GetString("F_STATUS") <> "X" Then
                Me.Label2.Text = mInvDt
                Me.Label2.Refresh()

                mType = sx_GetString("F_TYPE")
                mLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                zTotCus = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
                If sx_GetString("F_MOEDA") = "ESC" Then
                    mLiq = mLiq / mEscEcu
                    zTotCus = zTotCus / mEscEcu
                End If

                If mType = "C" Then
                    TotVen(2) = TotVen(2) - mLiq
                    TotLuc(2) = TotLuc(2) - zTotCus
                Else
                    TotVen(2) = TotVen(2) + mLiq
                    TotLuc(2) = TotLuc(2) + zTotCus
                End If
            End If
            sx_Skip(1)
            mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
            If mInvDt > zInvAteB Then
                sx_GoBottom()
                sx_Skip(1)
            End If
        Loop

        ' Soft seek is turned off and the table is closed before any display work.
        sx_SetSoftSeek(0)
        sx_Close()
        Me.Label2.Text = Space(20)
        Me.Cursor = Cursors.Default

        Dim zAno2
        Dim zAno1
        Dim zAno0
        ' Ano1, Tot1, Luc1 and Pct1 show the newest year, and the 3 labels show the oldest, which
        ' is the reverse of the array indexes.
        zAno0 = CDate(cbFrom.Value).Year - 0
        zAno1 = CDate(cbFrom.Value).Year - 1
        zAno2 = CDate(cbFrom.Value).Year - 2
        Ano1.Text = zAno0
        Ano2.Text = zAno1
        Ano3.Text = zAno2

        Tot1.Text = Format(TotVen(2), "###,###,##0") & " €"
        Tot2.Text = Format(TotVen(1), "###,###,##0") & " €"
        Tot3.Text = Format(TotVen(0), "###,###,##0") & " €"

        ' And binds tighter than Or, so margins are hidden when opRent is "N", or when both the
        ' mContrib test and the mOper test hold. Labels that are skipped keep their earlier text.
        If Not (opRent = "N" Or (Trim(mContrib) = "500000000") And (mOper = "USR1")) Then
            Luc1.Text = Format(TotLuc(2), "###,###,##0") & " €"
            Luc2.Text = Format(TotLuc(1), "###,###,##0") & " €"
            Luc3.Text = Format(TotLuc(0), "###,###,##0") & " €"
            ' A zero sales total leaves the percentage blank instead of dividing by zero. For
            ' example, a margin of 40 on sales of 100 shows "40.0%".
            If TotVen(2) <> 0 Then
                Pct1.Text = Format(TotLuc(2) / TotVen(2), "##.0%")
            Else
                Pct1.Text = ""
            End If
            If TotVen(1) <> 0 Then
                Pct2.Text = Format(TotLuc(1) / TotVen(1), "##.0%")
            Else
                Pct2.Text = ""
            End If
            If TotVen(0) <> 0 Then
                Pct3.Text = Format(TotLuc(0) / TotVen(0), "##.0%")
            Else
                Pct3.Text = ""
            End If

        End If

        Dim zMin As Object
        Dim zMax As Object
        zMin = 0
        zMax = 0
        ' The axis minimum is 0 or the most negative total, and the maximum is the largest total.
        If TotVen(0) > zMax Then zMax = TotVen(0)
        If TotVen(1) > zMax Then zMax = TotVen(1)
        If TotVen(2) > zMax Then zMax = TotVen(2)
        If TotVen(0) < zMin Then zMin = TotVen(0)
        If TotVen(1) < zMin Then zMin = TotVen(1)
        If TotVen(2) < zMin Then zMin = TotVen(2)

        ' Headroom of 10% is added and truncated by Int, so 50000 becomes 55000. If no total is
        ' positive, 10000 gives the axis a usable range.
        If zMax = 0 Then
            zMax = 10000
        Else : zMax = Int(zMax * 1.1)
        End If

        Chart1.ChartAreas("Default").AxisY.Minimum = zMin
        Chart1.ChartAreas("Default").AxisY.Maximum = zMax
        ' The Y axis is hidden because the bars carry their values as labels.
        Chart1.ChartAreas("Default").AxisY.Enabled = Dundas.Charting.WinControl.AxisEnabled.False

        Chart1.Series("Vendas").Type = Dundas.Charting.WinControl.SeriesChartType.StackedBar
        Chart1.Series("Vendas")("DrawingStyle") = "Default"
        Chart1.Series("Lucro").Type = Dundas.Charting.WinControl.SeriesChartType.StackedBar
        Chart1.Series("Lucro")("DrawingStyle") = "Default"

        'Provision for the color
        Me.mCor0 = Color.RosyBrown
        Me.mCor1 = Color.Khaki
        Me.mCor2 = Color.DarkSeaGreen
        Me.mCor3 = Color.Chocolate
        Me.mCor4 = Color.Firebrick
        Me.mCor5 = Color.Olive
        Me.mCor6 = Color.Tan
        Me.mCor7 = Color.Beige
        Me.mCor8 = Color.SaddleBrown
        Me.mCor9 = Color.Sienna


        'Use the next line if you want anti-aliasing
        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High

        Chart1.Series("Vendas").LabelFormat = "##,###,###"
        Chart1.Series("Vendas").ShowLabelAsValue = True
        Chart1.Series("Lucro").LabelFormat = "##,###,###"
        Chart1.Series("Lucro").ShowLabelAsValue = True

        ' The categories run from oldest to newest to match the TotVen and TotLuc indexes passed
        ' to DataBindXY.
        Dim Years(2) As String
        Years(0) = zAno2
        Years(1) = zAno1
        Years(2) = zAno0

        Chart1.Series("Vendas").Points.DataBindXY(Years, TotVen)
        ' Uses the same test as the margin labels, so the Lucro series is bound only when margins
        ' are shown.
        If Not (opRent = "N" Or (Trim(mContrib) = "500000000") And (mOper = "USR1")) Then
            Chart1.Series("Lucro").Points.DataBindXY(Years, TotLuc)
        End If

        Chart1.DataBind()
        Chart1.Refresh()

    End Function

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Dim stream As New MemoryStream
        ' Renders the chart as a BMP into memory, then copies a Bitmap built from that stream to
        ' the clipboard.
        Chart1.SaveAsImage(stream, System.Drawing.Imaging.ImageFormat.Bmp)
        System.Windows.Forms.Clipboard.SetDataObject(New Bitmap(stream))
    End Sub

End Class
