' Compares sales for a chosen date range with the same range one and two years earlier, and draws
' the three totals as a bar chart. Each total sums quantity times unit price over the order lines
' of the PCFICL table, optionally filtered by client and vendor. A separate pass totals the open
' order lines whose status is "A" and shows that sum as it is and multiplied by 1.19. On load the
' form fills the client and vendor combo boxes from NORVALIA and PCFVEN and runs xCalcEnc once,
' and the Calcula button reruns it with the current inputs. Table access goes through the sx_
' calls issued after each XUSE, and each opened table is closed with sx_Close before the next one
' is opened.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinSchedule

Imports AxPOWERCOMBOLib
Imports AxPOWEREDITLib
Imports AxPOWERLISTLib

Imports VFPToolkit
Imports Apollo.ApolloAPI


Public Class PCFL86_TotEnc

    Inherits System.Windows.Forms.Form

    Dim mGraphType As String = "Barras"
    Dim mFrame As String = "Quadrado"
    Dim mTemplate As String = "Vendas1.xml"
    Dim m3D As Boolean = True
    Dim mLabels As Boolean = False
    Dim mLegendas As Boolean = False
    Dim mPal As String = "Azul"

    ''' <summary>
    ''' Sales totals per year offset: index 0 is the chosen range, 1 the same range a year earlier,
    ''' 2 two years earlier. xCalcEnc zeroes them at the start of each run, so totals never carry
    ''' over between clicks.
    ''' </summary>
    Dim TotVen(2) As Double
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
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub PCFL86_TotEnc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        xSetTooltips()

        Dim mAno, mMes As Object

        mMes = dates.Month(Today)
        mAno = dates.Year(Today)
        ' The start date defaults to 1 January of the current year and the end date to today, so
        ' the first chart covers the year to date.
        cbFrom.Value = CDate("1/1/" & mAno)
        cbTo.Value = Today
        Me.Refresh()
        Me.StartPosition = FormStartPosition.CenterScreen
        sCliCode.Items.Clear()

        ' Each lookup table is opened shared, walked from top to bottom in the order of its tag,
        ' and closed before the next table is opened.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()

        sVendCode.Items.Clear()

        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()

        xCalcEnc()

    End Sub


    ''' <summary>
    ''' Makes three passes over the PCFICL9 index, one per year, then one pass over PCFICL4 for
    ''' pending orders, and finally writes the totals into the labels and the chart. Every pass
    ''' reads the current text of the client and vendor combos, so changing them and clicking
    ''' Calcula changes the filter.
    ''' </summary>
    Function xCalcEnc()

        Dim mQuery As String
        Dim mTotQtd, mTotUnit, mTotMerc As Object
        Dim TotEncom As Object
        Dim mData1 As String
        Dim mData2 As Object
        Dim Statement As String

        Me.Chart1.Titles.Clear()

        Me.Chart1.Titles.Add(0)
        Me.Chart1.Titles(0).Text = mCompany
        Me.Chart1.Titles(0).Font = New Font("Arial", 10, FontStyle.Bold)
        Me.Chart1.Titles(0).Color = Color.Navy

        Me.Chart1.Titles.Add(1)
        Me.Chart1.Titles(1).Text = "Sistema Lasernet para Windows"
        Me.Chart1.Titles(1).Font = New Font("Arial", 8, FontStyle.Bold)
        Me.Chart1.Titles(1).Color = Color.Black
        Me.Chart1.Titles(1).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Me.Chart1.Titles(1).Alignment = System.Drawing.ContentAlignment.BottomRight

        Me.Chart1.Titles.Add(2)
        ' Only the first five characters of each date, as the date controls display it, go into
        ' the title.
        Me.Chart1.Titles(2).Text = "Vendas Ultimos 3 Anos para o período entre " & Mid(Me.cbFrom.Text, 1, 5) & " e " & Mid(Me.cbTo.Text, 1, 5)
        Me.Chart1.Titles(2).Font = New Font("Arial", 8, FontStyle.Bold)
        Me.Chart1.Titles(2).Docking = Dundas.Charting.WinControl.Docking.Top
        Me.Chart1.Titles(2).Alignment = System.Drawing.ContentAlignment.BottomCenter

        mData1 = Format(cbFrom.Value, "yyyyMMdd")
        mData2 = Format(cbTo.Value, "yyyyMMdd")

        Dim mDataDe0, mDataAte0, mDataDe1, mDataAte1, mDataDe2, mDataAte2 As Object

        mDataDe2 = DTOS(DateAdd(DateInterval.Year, -2, CDate(cbFrom.Value)))
        mDataDe1 = DTOS(DateAdd(DateInterval.Year, -1, CDate(cbFrom.Value)))
        mDataDe0 = DTOS(DateAdd(DateInterval.Year, 0, CDate(cbFrom.Value)))
        mDataAte2 = DTOS(DateAdd(DateInterval.Year, -2, CDate(cbTo.Value)))
        mDataAte1 = DTOS(DateAdd(DateInterval.Year, -1, CDate(cbTo.Value)))
        mDataAte0 = DTOS(DateAdd(DateInterval.Year, 0, CDate(cbTo.Value)))

        TotVen(0) = 0
        TotVen(1) = 0
        TotVen(2) = 0

        XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL9"))
        ' Soft seek lets sx_Seek land on the first key at or after mData1 when no record has that
        ' exact date. It stays on for all three yearly passes and is switched off only after they
        ' end.
        sx_SetSoftSeek(True)
        sx_Seek(mData1)
        ' Only when nothing exists at or after the start date does the method warn and jump to
        ' Sair. That jump skips the other years, the pending-order total and the chart update.
        If sx_Eof() = -1 Then
            sx_SetSoftSeek(False)
            MsgBox("Esta data não existe", MsgBoxStyle.Exclamation)
            sx_Close()
            GoTo Sair
        End If

        ' The scan starts at the seeked date and leaves the loop at the first record dated after
        ' mData2, so it depends on PCFICL9 returning records in I_DATE order. The comparison uses
        ' yyyyMMdd strings, which sort the same way as the dates.
        While sx_Eof() = 0
            Label2.Text = sx_GetString("I_NUMBER")
            Label2.Refresh()
            Dim mOk As Object = True

            ' An empty or blank combo means no filter. Otherwise the first 8 characters of the
            ' client text, or the first 4 of the vendor text, must equal the record's field
            ' exactly.
            If Trim(sCliCode.Text) <> "" And Mid(sCliCode.Text, 1, 8) <> sx_GetString("I_CLIENT") Then
                mOk = False
            End If
            If Trim(sVendCode.Text) <> "" And Mid(sVendCode.Text, 1, 4) <> sx_GetString("I_VEND") Then
                mOk = False
            End If
            If sx_GetString("I_DATE") > mData2 Then
                Exit While
            End If
            Dim mQuant, mPrice, mValor As Object

            If mOk = True Then

                mQuant = sx_GetDouble("I_QUANT")
                mPrice = sx_GetDouble("I_UNIT")
                mValor = mQuant * mPrice
                ' Lines whose I_MOEDA is "ESC" are divided by 200.482 before being added. For
                ' example, 2 × 1002.41 = 2004.82 becomes 10.
                If sx_GetString("I_MOEDA") = "ESC" Then
                    mValor = mValor / 200.482
                End If
                TotVen(0) = TotVen(0) + mValor

            End If

            sx_Skip(1)
        End While

Sair0:

        Dim mDateFrom0, mDateTo0 As Object

        ' This is the same range shifted back one year: with cbFrom 15/03/2024 and cbTo
        ' 20/06/2024, the keys become 20230315 and 20230620. DateAdd turns 29 February into 28
        ' February instead of failing.
        mDateFrom0 = DateAdd(DateInterval.Year, -1, CDate(cbFrom.Value))
        mDateTo0 = DateAdd(DateInterval.Year, -1, CDate(cbTo.Value))

        mData1 = Format(mDateFrom0, "yyyyMMdd")
        mData2 = Format(mDateTo0, "yyyyMMdd")

        ' The table is still open on PCFICL9 with soft seek on, so this seek repositions on the
        ' same index without reopening it.
        sx_Seek(mData1)
        While sx_Eof() = 0

            Label2.Text = sx_GetString("I_NUMBER")
            Label2.Refresh()
            Dim mOk As Object = True

            If Trim(sCliCode.Text) <> "" And Mid(sCliCode.Text, 1, 8) <> sx_GetString("I_CLIENT") Then
                mOk = False
            End If
            If Trim(sVendCode.Text) <> "" And Mid(sVendCode.Text, 1, 4) <> sx_GetString("I_VEND") Then
                mOk = False
            End If
            If sx_GetString("I_DATE") > mData2 Then
                Exit While
            End If
            Dim mQuant, mPrice, mValor As Object

            If mOk = True Then

                mQuant = sx_GetDouble("I_QUANT")
                mPrice = sx_GetDouble("I_UNIT")
                mValor = mQuant * mPrice
                If sx_GetString("I_MOEDA") = "ESC" Then
                    mValor = mValor / 200.482
                End If
                TotVen(1) = TotVen(1) + mValor

            End If

            sx_Skip(1)
        End While

Sair1:

        Dim mDateFrom1, mDateTo1 As Object

        ' This is the range two years back, for example 20220315 to 20220620 for the dates above.
        mDateFrom1 = DateAdd(DateInterval.Year, -2, CDate(cbFrom.Value))
        mDateTo1 = DateAdd(DateInterval.Year, -2, CDate(cbTo.Value))

        mData1 = Format(mDateFrom1, "yyyyMMdd")
        mData2 = Format(mDateTo1, "yyyyMMdd")

        sx_Seek(mData1)
        While sx_Eof() = 0

            Label2.Text = sx_GetString("I_NUMBER")
            Label2.Refresh()
            Dim mOk As Object = True

            If Trim(sCliCode.Text) <> "" And Mid(sCliCode.Text, 1, 8) <> sx_GetString("I_CLIENT") Then
                mOk = False
            End If
            If Trim(sVendCode.Text) <> "" And Mid(sVendCode.Text, 1, 4) <> sx_GetString("I_VEND") Then
                mOk = False
            End If
            If sx_GetString("I_DATE") > mData2 Then
                Exit While
            End If
            Dim mQuant, mPrice, mValor As Object

            If mOk = True Then

                mQuant = sx_GetDouble("I_QUANT")
                mPrice = sx_GetDouble("I_UNIT")
                mValor = mQuant * mPrice

                If sx_GetString("I_MOEDA") = "ESC" Then
                    mValor = mValor / 200.482
                End If
                TotVen(2) = TotVen(2) + mValor

            End If

            sx_Skip(1)
        End While

Sair2:

        sx_Close()

        sx_SetSoftSeek(False)

        XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL4"))
        ' The loop runs only while I_STATUS stays "A" after seeking "A" on PCFICL4. It therefore
        ' depends on that tag grouping records by status.
        sx_Seek("A")
        If sx_Eof() = -1 Then
            MsgBox("Não há Encomendas Pendentes!", MsgBoxStyle.Exclamation)
        End If
        While (sx_GetString("I_STATUS") = "A") And (sx_Eof() = 0)
            Label2.Text = sx_GetString("I_NUMBER")
            Label2.Refresh()
            Dim mOk As Object = True

            If sCliCode.Text <> "" And Mid(sCliCode.Text, 1, 8) <> sx_GetString("I_CLIENT") Then
                mOk = False
            End If
            If sVendCode.Text <> "" And Mid(sVendCode.Text, 1, 4) <> sx_GetString("I_VEND") Then
                mOk = False
            End If

            Dim mQuant As Object
            Dim mPrice As Object
            Dim mValor As Object

            If mOk = True Then

                mQuant = sx_GetDouble("I_QUANT")
                mPrice = sx_GetDouble("I_UNIT")
                ' Unlike the yearly totals, each pending line is rounded to 2 decimals before and
                ' after the ESC division. The result is a sum of rounded values.
                mValor = Round(mQuant * mPrice, 2)

                If sx_GetString("I_MOEDA") = "ESC" Then
                    mValor = Round(mValor / 200.482, 2) 'PRECO_EURO 
                End If
                ' TotEncom starts unset. With late-bound arithmetic, Nothing plus a number yields
                ' the number, so the first addition starts the sum.
                TotEncom = TotEncom + mValor

            End If

            sx_Skip(1)

        End While

        sx_Close()

        Label4.Text = Format((TotEncom), "###,###,##0.00") & "€"
        ' Label5 shows the same total multiplied by 1.19, so 1000.00 becomes 1190.00.
        Label5.Text = Format((TotEncom * 1.19), "###,###,##0.00") & "€"
        Label2.Text = Space(20)
Sair3:
        Me.Cursor = Cursors.Default

        Dim mAno1, mAno2, mAno3 As Object

        ' The year labels come from the start date only, so a range that spans New Year is
        ' labelled with its starting year.
        mAno1 = CDate(cbFrom.Value).Year - 0
        mAno2 = CDate(cbFrom.Value).Year - 1
        mAno3 = CDate(cbFrom.Value).Year - 2

        Me.Ano1.Text = mAno1
        Me.Ano2.Text = mAno2
        Me.Ano3.Text = mAno3

        ' TotVen(0) is the current year (Ano1), TotVen(2) two years back (Ano3).
        Me.Tot1.Text = Format((TotVen(0)), "###,###,##0") & " €"
        Me.Tot2.Text = Format((TotVen(1)), "###,###,##0") & " €"
        Me.Tot3.Text = Format((TotVen(2)), "###,###,##0") & " €"

        Dim mMin, mMax As Object
        mMin = 0
        mMax = 0
        ' Both bounds start at 0, so the axis always includes zero, and mMin drops below zero only
        ' when a total is negative.
        If TotVen(0) > mMax Then
            mMax = TotVen(0)
        End If
        If TotVen(1) > mMax Then
            mMax = TotVen(1)
        End If
        If TotVen(2) > mMax Then
            mMax = TotVen(2)
        End If

        If TotVen(0) < mMin Then
            mMin = TotVen(0)
        End If
        If TotVen(1) < mMin Then
            mMin = TotVen(1)
        End If
        If TotVen(2) < mMin Then
            mMin = TotVen(2)
        End If

        ' With totals of 5000, 8000 and 3000, the maximum becomes Int(8000 × 1.1) = 8800, which
        ' leaves headroom above the tallest bar. When every total is zero, the axis uses 10000 so
        ' its range is not empty.
        If mMax = 0 Then
            mMax = 10000
        Else
            mMax = Int(mMax * 1.1)
        End If

        Me.Chart1.ChartAreas("Default").AxisY.Minimum = mMin
        Me.Chart1.ChartAreas("Default").AxisY.Maximum = mMax
        Me.Chart1.ChartAreas("Default").AxisY.[Enabled] = Dundas.Charting.WinControl.AxisEnabled.False

        Me.Chart1.Series.Item("Vendas").Type = Dundas.Charting.WinControl.SeriesChartType.StackedBar

        Me.Chart1.Series("Vendas")("DrawingStyle") = "Default"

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

        Me.Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Me.Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High

        Me.Chart1.Series.Item("Vendas").LabelFormat = "##,###,###"
        Me.Chart1.Series.Item("Vendas").ShowLabelAsValue = True

        ' Years and values are listed oldest first, so the bars run from two years back to the
        ' chosen range. The Object years convert to strings for the axis labels.
        Dim Legado As String() = {mAno3, mAno2, mAno1}

        Me.Chart1.Series.Item("Vendas").Points.DataBindXY(Legado, {TotVen(2), TotVen(1), TotVen(0)})
        Me.Chart1.DataBind()

        Me.Chart1.Refresh()

Sair:
    End Function

    Private Sub btnRetorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetorna.Click
        Me.Dispose()
    End Sub

    Private Sub btnCalcula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcula.Click
        xCalcEnc()
    End Sub

    Private Sub PCFL86_TotEnc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Attaches the help texts to both date pickers and the three buttons. It is called once, at
    ''' the start of Load.
    ''' </summary>
    Public Function xSetTooltips()

        Dim mDesde As Object = "Data de início"
        Dim mAte As Object = "Data de fim"
        Dim mCalcula As Object = "Calcula o total de encomenda colocadas, entre as datas indicadas"
        Dim mCopy As Object = "Copía o gráfico para o Clipboard do Windows"
        Dim mRetorna As Object = "Sai deste ecrã"

        ToolTip1.SetToolTip(cbFrom, mDesde)
        ToolTip1.SetToolTip(cbTo, mAte)
        ToolTip1.SetToolTip(btnCalcula, mCalcula)
        ToolTip1.SetToolTip(btnCopy, mCopy)
        ToolTip1.SetToolTip(btnRetorna, mRetorna)

    End Function

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click

        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        ' The chart is rendered as a BMP into memory. The position goes back to 0 so that Bitmap
        ' reads the image from its start instead of from the end of the written data.
        Me.Chart1.SaveAsImage(stream, System.Drawing.Imaging.ImageFormat.Bmp)
        stream.Position = 0

        Clipboard.SetDataObject(New Bitmap(stream))

    End Sub

End Class
