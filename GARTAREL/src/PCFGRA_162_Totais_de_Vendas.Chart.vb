' Draws a sales chart comparing three years, shown by month, by quarter or as yearly totals, and
' prints it. xInitializeGraph sets up the titles, axes, point sizes and the three year colours,
' and xShowGraph later reads the form's option flags and shared arrays to bind the points.
' Mes1/Tri1 and Tot1(0) hold the year in mAnoC, Mes2/Tri2 and Tot1(1) hold mAnoB, and Mes3/Tri3
' and Tot1(2) hold mAnoA. Toggling sProject adds or removes forecast amounts in the mAnoA data and
' redraws. Printing goes through a page setup dialog and a preview whose pages come from
' pd_PrintPage.
Imports Dundas.Charting.WinControl
Imports System.Drawing
Imports System.Data.SqlClient
Imports GARTAREL.Dranovik1
Imports GARTAREL.Dranovik2
Imports System.DBNull

Partial Public Class PCFGRA_162_Totais_de_Vendas
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sets the look that xShowGraph builds on. Titles(2) is left without text here because
    ''' xShowGraph fills it in on each redraw.
    ''' </summary>
    Public Function xInitializeGraph()

        'Template para Gráficos
        Chart1.LoadTemplate(mPath9 & mTemplate)

        'Título do Gráfico
        Chart1.Titles.Clear()
        ' Titles are added by index after Clear, so indexes 0, 1 and 2 stay fixed for the later
        ' Titles(n) lookups.
        Chart1.Titles.Add(0)
        Chart1.Titles(0).Text = mCompany
        Chart1.Titles(0).Font = New Font("Arial", 16, FontStyle.Bold)
        Chart1.Titles(0).Color = Color.Navy
        Chart1.Titles(0).Style = TextStyle.Shadow
        Chart1.Titles.Add(1)
        Chart1.Titles(1).Text = "Sistema Dranovik para Windows"
        Chart1.Titles(1).Font = New Font("Arial", 8, FontStyle.Bold)
        Chart1.Titles(1).Color = Color.Black
        Chart1.Titles(1).Docking = Docking.Bottom
        Chart1.Titles(1).Alignment = ContentAlignment.BottomRight
        Chart1.Titles.Add(2)
        Chart1.Titles(2).Font = New Font("Arial", 16, FontStyle.Bold)
        Chart1.Titles(2).Docking = Docking.Bottom
        Chart1.Titles(2).Alignment = ContentAlignment.BottomCenter

        Chart1.ChartAreas("Default").AxisX.TitleFont = New Font("Times New Roman", 10, FontStyle.Bold)
        Chart1.ChartAreas("Default").AxisX.TitleColor = Color.Navy
        Chart1.ChartAreas("Default").AxisX.LabelStyle.ShowEndLabels = True
        Chart1.ChartAreas("Default").AxisX.LabelStyle.Font = New Font("Arial", 8)
        Chart1.ChartAreas("Default").AxisY.LabelStyle.Font = New Font("Arial", 8)
        Chart1.ChartAreas("Default").AxisX.LabelsAutoFit = True
        Chart1.ChartAreas("Default").AxisX.Interval = 1
        ' Labels are turned 90 degrees, and the lines below make auto-fit shrink the font rather
        ' than skip labels, so that all 36 monthly labels can show at an interval of 1.
        Chart1.ChartAreas("Default").AxisX.LabelStyle.FontAngle = 90
        Chart1.ChartAreas("Default").AxisY.LabelStyle.Format = "C0"

        Chart1.Series("Vendas")("PixelPointWidth") = "15"
        Chart1.Series("Vendas")("PixelPointDepth") = "20"
        Chart1.Series("Vendas")("PixelPointGapDepth") = "60"

        Chart1.ChartAreas("Default").Area3DStyle.WallWidth = 15

        ' One colour per year block: mCor1 for the mAnoC points, mCor2 for mAnoB and mCor3 for
        ' mAnoA.
        mCor1 = Color.RosyBrown
        mCor2 = Color.Khaki
        mCor3 = Color.DarkSeaGreen

        Chart1.AntiAliasing = AntiAliasing.All
        Chart1.TextAntiAliasingQuality = TextAntiAliasingQuality.High

        Chart1.ChartAreas("Default").AxisX.LabelsAutoFit = True
        Chart1.ChartAreas("Default").AxisX.LabelsAutoFitStyle = LabelsAutoFitStyle.DecreaseFont

    End Function

    ''' <summary>
    ''' Redraws the chart from the current option flags and data arrays. It uses Titles(2) and the
    ''' mCor colours, which xInitializeGraph sets up. The Y axis is fitted to the data and then one
    ''' data block is bound, chosen by mSerie.
    ''' </summary>
    Public Function xShowGraph()

        'Template para Gráficos
        Chart1.LoadTemplate(mPath9 & mTemplate)

        If mLegendas Then
            Chart1.Legends("Default").Enabled = True
        Else
            Chart1.Legends("Default").Enabled = False
        End If

        ' The subtitle names the client only when sTodos is off, and it marks the forecast when
        ' sProject is checked.
        If sTodos.Checked Then
            If Not sProject.Checked Then
                Chart1.Titles(2).Text = "Total de Vendas Ultimos 3 Anos"
            Else
                Chart1.Titles(2).Text = "Total de Vendas Ultimos 3 Anos (com Previsão de Vendas)"
            End If
        Else
            If Not sProject.Checked Then
                Chart1.Titles(2).Text = "Vendas Ultimos 3 Anos" & " Cliente " & Trim(mCliName)
            Else
                Chart1.Titles(2).Text = "Vendas Ultimos 3 Anos" & " Cliente " & Trim(mCliName) & " (com Previsão de Vendas)"
            End If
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

        ' Any type value other than those listed only shows the value in a message box, and the
        ' series type stays as it was.
        If mGraphType = "Barras" Then
            Chart1.Series("Vendas").Type = SeriesChartType.StackedBar
            Chart1.Series("Vendas")("DrawingStyle") = "Default"
        ElseIf mGraphType = "Cilindro" Then
            ' A cylinder bar needs a 3D area, so 3D is switched on here even when m3D is off.
            If Not m3D Then
                Chart1.ChartAreas("Default").Area3DStyle.Enable3D = True
            End If
            Chart1.Series("Vendas").Type = SeriesChartType.StackedBar
            Chart1.Series("Vendas")("DrawingStyle") = "Cylinder"
        ElseIf mGraphType = "Linha" Then
            Chart1.Series("Vendas").Type = SeriesChartType.Line
        ElseIf mGraphType = "Area" Then
            Chart1.Series("Vendas").Type = SeriesChartType.StackedColumn
        ElseIf mGraphType = "Curva" Then
            Chart1.Series("Vendas").Type = SeriesChartType.Line
        Else
            MsgBox(mGraphType)
        End If

        ' As with the chart type, a frame value not listed is shown in a message box and the
        ' current skin is left in place.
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

        Dim xMin, xMax
        Dim I As Integer

        ' In each mode the Y range starts at 0 and only goes lower for negative values. The top
        ' gets 10% headroom, cut to an integer, and falls back to 10000 when every value is zero
        ' or negative. For example, a largest value of 45320 gives Int(49852.0) = 49852.
        If mSerie = "M" Then

            xMin = 0
            xMax = 0
            For I = 0 To 11
                If Mes1(I) > xMax Then
                    xMax = Mes1(I)
                End If
                If Mes2(I) > xMax Then
                    xMax = Mes2(I)
                End If
                If Mes3(I) > xMax Then
                    xMax = Mes3(I)
                End If

                If Mes1(I) < xMin Then
                    xMin = Mes1(I)
                End If
                If Mes2(I) < xMin Then
                    xMin = Mes2(I)
                End If
                If Mes3(I) < xMin Then
                    xMin = Mes3(I)
                End If
            Next I

            If xMax = 0 Then
                xMax = 10000
            Else
                xMax = Int(xMax * 1.1)
            End If

            Chart1.ChartAreas("Default").AxisY.Minimum = xMin
            Chart1.ChartAreas("Default").AxisY.Maximum = xMax

            ' Monthly mode binds 36 points: three year blocks of 12 months, oldest block first.
            Dim xMsg(35) As String
            Dim NomMes() As String = {"Jan", "Fev", "Mar", "Abr", "Mai", "Jun", "Jul", "Ago", "Set", "Out", "Nov", "Dez"}
            Dim xValues(35) As Double
            Dim J As Integer
            J = 0
            For I = 0 To 35
                If I < 12 Then
                    xValues(I) = Mes1(J)
                    xMsg(I) = NomMes(J) & vbNewLine & mAnoC
                    ' Monthly tooltips use a fixed thousands format followed by " €", while the
                    ' quarterly and yearly tooltips use mMask.
                    xTips(I) = NomMeses(J) & "/" & mAnoC & vbNewLine & Format(Mes1(J), "##,###,###") & " €"
                ElseIf I < 24 Then
                    xValues(I) = Mes2(J)
                    xMsg(I) = NomMes(J) & vbNewLine & mAnoB
                    xTips(I) = NomMeses(J) & "/" & mAnoB & vbNewLine & Format(Mes2(J), "##,###,###") & " €"
                Else
                    xValues(I) = Mes3(J)
                    xMsg(I) = NomMes(J) & vbNewLine & mAnoA
                    xTips(I) = NomMeses(J) & "/" & mAnoA & vbNewLine & Format(Mes3(J), "##,###,###") & " €"
                End If
                J = J + 1
                If J = 12 Then
                    J = 0
                End If
            Next I

            Chart1.Series("Vendas")("PixelPointWidth") = "15"
            ' Binding replaces the series points, so the colouring loops below must run after it.
            ' The point indexes match the three year blocks.
            Chart1.Series("Vendas").Points.DataBindXY(xMsg, xValues)

            For I = 0 To 11
                Chart1.Series("Vendas").Points(I).Color = mCor1
            Next
            For I = 12 To 23
                Chart1.Series("Vendas").Points(I).Color = mCor2
            Next
            For I = 24 To 35
                Chart1.Series("Vendas").Points(I).Color = mCor3
            Next

            Chart1.ChartAreas("Default").AxisX.Interval = 1

        ElseIf mSerie = "T" Then

            xMin = 0
            xMax = 0
            For I = 0 To 3
                If Tri1(I) > xMax Then
                    xMax = Tri1(I)
                End If
                If Tri2(I) > xMax Then
                    xMax = Tri2(I)
                End If
                If Tri3(I) > xMax Then
                    xMax = Tri3(I)
                End If

                If Tri1(I) < xMin Then
                    xMin = Tri1(I)
                End If
                If Tri2(I) < xMin Then
                    xMin = Tri2(I)
                End If
                If Tri3(I) < xMin Then
                    xMin = Tri3(I)
                End If
            Next I

            If xMax = 0 Then
                xMax = 10000
            Else
                xMax = Int(xMax * 1.1)
            End If

            Chart1.ChartAreas("Default").AxisY.Minimum = xMin
            Chart1.ChartAreas("Default").AxisY.Maximum = xMax

            ' Quarterly mode works the same way with 12 points. J wraps at 4 over the quarter
            ' labels, and the bars are wider (40 pixels) because there are fewer points.
            Dim xMsg(11) As String
            Dim NomMeses() As String = {"Q1", "Q2", "Q3", "Q4"}
            Dim xValues(11) As Double
            Dim J As Integer

            J = 0
            ' For example, I = 9 gives block mAnoA with J = 1, which is label "Q2/" plus mAnoA and
            ' the value Tri3(1).
            For I = 0 To 11
                If I < 4 Then
                    xValues(I) = Tri1(J)
                    xMsg(I) = NomMeses(J) & "/" & mAnoC
                    xTips(I) = NomMeses(J) & "/" & mAnoC & vbNewLine & Format(Tri1(J), mMask)
                ElseIf I < 8 Then
                    xValues(I) = Tri2(J)
                    xMsg(I) = NomMeses(J) & "/" & mAnoB
                    xTips(I) = NomMeses(J) & "/" & mAnoB & vbNewLine & Format(Tri2(J), mMask)
                ElseIf I < 12 Then
                    xValues(I) = Tri3(J)
                    xMsg(I) = NomMeses(J) & "/" & mAnoA
                    xTips(I) = NomMeses(J) & "/" & mAnoA & vbNewLine & Format(Tri3(J), mMask)
                End If
                J = J + 1
                If J = 4 Then
                    J = 0
                End If
            Next I

            Chart1.Series("Vendas")("PixelPointWidth") = "40"
            Chart1.Series("Vendas").Points.DataBindXY(xMsg, xValues)

            For I = 0 To 3
                Chart1.Series("Vendas").Points(I).Color = mCor1
            Next
            For I = 4 To 7
                Chart1.Series("Vendas").Points(I).Color = mCor2
            Next
            For I = 8 To 11
                Chart1.Series("Vendas").Points(I).Color = mCor3
            Next

            Chart1.ChartAreas("Default").AxisX.Interval = 1

        ElseIf mSerie = "A" Then

            xMin = 0
            xMax = 0
            ' Yearly mode only scans the three totals in Tot1, which are bound as they stand with
            ' one point per year.
            For I = 0 To 2
                If Tot1(I) > xMax Then
                    xMax = Tot1(I)
                End If
                If Tot1(I) < xMin Then
                    xMin = Tot1(I)
                End If
            Next I

            ' Tooltip and label order follow Tot1: index 0 is mAnoC and index 2 is mAnoA, which is
            ' the total that the forecast toggle changes.
            xTips(0) = mAnoC & vbNewLine & Format(Tot1(0), mMask)
            xTips(1) = mAnoB & vbNewLine & Format(Tot1(1), mMask)
            xTips(2) = mAnoA & vbNewLine & Format(Tot1(2), mMask)

            If xMax = 0 Then
                xMax = 10000
            Else
                xMax = Int(xMax * 1.1)
            End If

            Chart1.ChartAreas("Default").AxisY.Minimum = xMin
            Chart1.ChartAreas("Default").AxisY.Maximum = xMax

            ' Only three points, so the bars are drawn much wider.
            Chart1.Series("Vendas")("PixelPointWidth") = "120"

            Chart1.ChartAreas("Default").AxisX.Interval = 1
            Dim xMsg(2) As String
            xMsg(0) = mAnoC
            xMsg(1) = mAnoB
            xMsg(2) = mAnoA
            Chart1.Series("Vendas").Points.DataBindXY(xMsg, Tot1)

            Chart1.Series("Vendas").Points(0).Color = mCor1
            Chart1.Series("Vendas").Points(1).Color = mCor2
            Chart1.Series("Vendas").Points(2).Color = mCor3

        End If

        ' Applies the bindings and repaints straight away, since this is also called from event
        ' handlers after the data changes.
        Chart1.DataBind()
        Chart1.Refresh()

    End Function

    ''' <summary>
    ''' Each click makes a new PrintDocument and attaches pd_PrintPage to it, then shows page setup
    ''' and a preview. The landscape default is set before the page setup dialog, so the user can
    ''' still change it there.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        'SHOW DIALOG
        Chart1.Printing.PrintDocument = New Printing.PrintDocument()
        AddHandler Chart1.Printing.PrintDocument.PrintPage, New Printing.PrintPageEventHandler(AddressOf pd_PrintPage)

        Chart1.Printing.PrintDocument.DefaultPageSettings.Landscape = True

        'DIALOG PAGE SETUP
        Chart1.Printing.PageSetup()

        'DIALOG PRINT PREVIEW
        Chart1.Printing.PrintPreview()

    End Sub

    'PRINTING EVENT HANDLER
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal ev As Printing.PrintPageEventArgs)

        ' r and sf are computed here, but the title below is drawn at a fixed point (200, 150) on
        ' the page.
        Dim r As New Rectangle(ev.MarginBounds.X, ev.MarginBounds.Y, ev.MarginBounds.Width, ev.MarginBounds.Height)
        Dim f As New Font("Arial", 24)
        Dim s As String = "Gráfico de Vendas"
        Dim sizeF As SizeF = ev.Graphics.MeasureString(s, f)
        r.Height = sizeF.Height
        Dim sf As New StringFormat()
        sf.Alignment = StringAlignment.Center
        'DRAW TITLE
        ev.Graphics.DrawString(s, f, Brushes.Blue, 200, 150)
        ' The font and string format are disposed here, once the title is drawn.
        f.Dispose()
        sf.Dispose()

        'CALCULATE THE MAX WIDTH OR HEIGHT RATE
        Dim r2 As New Rectangle(ev.MarginBounds.X, 200, Chart1.Size.Width, Chart1.Size.Height)
        ' The page-to-chart ratios for width and height are compared, and the smaller one scales
        ' both sides so the chart keeps its on-screen proportions. For example, with margins of
        ' 1000 by 700 and a chart of 800 by 600, rateX = 1.25 and rateY ≈ 1.167, so the chart
        ' prints at 933 by 700.
        Dim rateX As Single = ev.MarginBounds.Width / 1.0F / r2.Width
        Dim rateY As Single = ev.MarginBounds.Height / CSng(r2.Height)

        'MAKE CHART LARGEST AS POSSIBLE
        r2.Width = CInt(r2.Width * Math.Min(rateX, rateY))
        r2.Height = CInt(r2.Height * Math.Min(rateX, rateY))

        ' The chart is drawn into r2, whose top is fixed at Y = 200 under the title.
        Chart1.Printing.PrintPaint(ev.Graphics, r2)
    End Sub

    ''' <summary>
    ''' Adds or removes forecast amounts in the mAnoA data, which is Mes3, Tri3 and Tot1(2), and
    ''' then redraws.
    ''' </summary>
    Private Sub sProject_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sProject.CheckedChanged

        If sProject.Checked Then
            ' The dialog is modal, so MMM3, QQQ3 and TTT3 are read only after it closes.
            Dim obj As New PCFUTL_Project
            obj.ShowDialog()
            Dim I As Integer
            For I = 0 To 11
                ' The forecast is added to each month, so for example Mes3(0) = 5000 with MMM3(0)
                ' = 1200 becomes 6200.
                Mes3(I) += MMM3(I)
            Next I
            For I = 0 To 3
                Tri3(I) += QQQ3(I)
            Next I
            ' The quarterly and yearly figures get the same addition, so all three chart modes
            ' show the forecast.
            Tot1(2) += TTT3
        Else
            Dim I As Integer
            For I = 0 To 11
                ' Unchecking subtracts the current MMM3, QQQ3 and TTT3, which brings back the
                ' earlier figures (6200 back to 5000) only if those amounts have not changed since
                ' they were added.
                Mes3(I) -= MMM3(I)
            Next I
            For I = 0 To 3
                Tri3(I) -= QQQ3(I)
            Next I
            Tot1(2) -= TTT3
        End If

        ' Redraws so that the new figures and the subtitle chosen from sProject both show.
        xShowGraph()

    End Sub
End Class
