' Counts CRM activities by status and charts the totals on a form. On load the form fills the
' client, vendor and campaign pickers, then runs xCalc, which walks every activity record, keeps
' those that pass the optional filters and the date range, and tallies them into six counters.
' xShowGraph turns those counters into a six-point series and applies the style fields set by the
' popup menu, which redraws after each choice. The counters and mMax are shared state, so
' xShowGraph shows whatever xCalc last stored. Dragging the mouse over the chart rotates its 3D
' view.
Imports System.IO
Imports Apollo.ApolloAPI

Public Class NORVALIA_CRM_Stats

    '
    ' A=Aberto/B=Pendente/C=Fechado/D=Adiado/X=Cancelado
    '

    Private mGraphType As String = "Barras"
    ''' <summary>
    ''' Style choices read by xShowGraph on every redraw. Only sPopup_ToolClick changes them, and
    ''' their starting values give a 3D column chart with no labels or legend.
    ''' </summary>
    Private mFrame As String = "Arredondado"
    Private m3D As Boolean = True
    Private mLabels As Boolean = False
    Private mLegendas As Boolean = False
    Private mTemplate As String = "Vendas3.xml"
    ''' <summary>
    ''' Six slots, indexes 0 to 5, filled in status order A, B, C, D, X, other so each slot lines up
    ''' with the matching label in xShowGraph.
    ''' </summary>
    Private aValores(5) As Integer
    ''' <summary>
    ''' Per-status tallies set by xCalc. mStatOther takes any status outside the five letters,
    ''' including a blank one.
    ''' </summary>
    Private mStatA As Integer
    Private mStatB As Integer
    Private mStatC As Integer
    Private mStatD As Integer
    Private mStatX As Integer
    Private mStatOther As Integer
    ''' <summary>
    ''' Largest of the six tallies. xShowGraph derives the Y axis ceiling from it.
    ''' </summary>
    Private mMax As Integer
    Private mCor0 As System.Drawing.Color
    Private mCor1 As System.Drawing.Color
    Private mCor2 As System.Drawing.Color
    Private mCor3 As System.Drawing.Color
    Private mCor4 As System.Drawing.Color
    Private mCor5 As System.Drawing.Color
    Private mCor6 As System.Drawing.Color
    Private mCor7 As System.Drawing.Color
    Private mCor8 As System.Drawing.Color
    Private mCor9 As System.Drawing.Color

    ''' <summary>
    ''' Prepares the form, then calculates and draws once, so the chart is already filled when it
    ''' first appears.
    ''' </summary>
    Private Sub NORVALIA_CRM_Stats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        mMsg = ""
        mMsg = mMsg + "Esta opção cria um gráfico com dados estatísticos relativos às Actividades registadas no sistema e à situação em que elas se encontram." + vbCrLf + vbCrLf

        mMsg = mMsg + "O aspecto do gráfico pode ser costumizado através de um menu de contexto (clique com o botão esquerdo do rato em cima do gráfico)." + vbCrLf + vbCrLf

        mMsg = mMsg + "O operador pode escolher estatisticas para todas as actividades, para apenas um vendedor, cliente ou campanha" + vbCrLf + vbCrLf

        mMsg = mMsg + "A opção «Copia» permite guardar no clipboard do Windows uma imagem do gráfico correntemente no ecrã para posterior transferência para qualquer aplicação através da opção «Paste/Colar»."

        Label01.Text = mMsg

        ' The default range runs from 1 Jan 2010 to today. xCalc reads these two boxes again on
        ' every run, so editing them changes the next result.
        sFrom.Text = #1/1/2010#
        sTo.Text = Today

        UltraProgressBar1.Visible = False

        ' Carrega Cliente
        ' -------------------------------------------------------------------------
        sClient.Items.Clear()
        ' Each client item joins code and name into one string. The client filter in xCalc
        ' compares only the first eight characters, so it relies on the code filling the start of
        ' the item.
        XUSE(fNORVALIA, "SHARE")

        sx_SetOrder(sx_TagArea("NORVALIA1"))

        sx_GoTop()

        ' Reads records until sx_Eof returns nonzero, moving one record per pass.
        While sx_Eof() = 0

            sClient.Items.Add(sx_GetString("C_CLIENT") + sx_GetString("C_NAME"))

            sx_Skip(1)

        End While

        sx_Close()

        sClient.MaxDropDownItems = 50
        sClient.DropDownListWidth = 400

        ' Carrega Vendedor
        ' -------------------------------------------------------------------------
        XUSE(fPCFVEN, "SHARE")

        sVend.AllHeaderCaptions = "Cod;Vendedor"

        Dim mRecs

        mRecs = sx_RecCount()

        ' MaxVisible is set to the record count so the dropdown can show every vendor at once.
        sVend.MaxVisible = mRecs

        sx_GoTop()

        Dim x01

        x01 = 0

        ' x01 counts the rows added so far, so each ItemText call writes into the row just added
        ' by AddRow.
        While sx_Eof() = 0

            sVend.AddRow()
            sVend.ItemText(x01, 0) = sx_GetString("A_CODE")
            sVend.ItemText(x01, 1) = sx_GetString("A_NAME")

            x01 = x01 + 1

            sx_Skip(1)

        End While

        sx_Close()

        ' Carrega Campanha
        ' -------------------------------------------------------------------------
        XUSE(fPCFCAM, "SHARE")

        sx_SetOrder(sx_TagArea("PCFCAM1"))
        sCampanha.AllHeaderCaptions = "Id;Nome"

        mRecs = sx_RecCount()

        sCampanha.MaxVisible = mRecs

        sx_GoTop()

        x01 = 0

        While sx_Eof() = 0

            Dim X1

            X1 = sx_GetString("C_CAMPANHA")

            Dim X2

            X2 = sx_GetString("C_CAMP_NM")

            sCampanha.AddRow()
            sCampanha.ItemText(x01, 0) = X1
            sCampanha.ItemText(x01, 1) = X2

            x01 = x01 + 1

            sx_Skip(1)

        End While

        sx_Close()

        ' The same calculate-then-draw pair that btnCalc_Click runs.
        xCalc()

        xShowGraph()

    End Sub

    Private Sub btnRetorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetorna.Click
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Renders the chart as a BMP into memory, builds a Bitmap from that stream and places it on
    ''' the clipboard, so any program can paste the picture.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Dim X As New MemoryStream
        Chart1.SaveAsImage(X, System.Drawing.Imaging.ImageFormat.Bmp)

        ' --- this will place the chart in your clipboard like you did copy/paste -----------------------------------
        System.Windows.Forms.Clipboard.SetDataObject(New System.Drawing.Bitmap(X))         ' place the chart in the clipboard

    End Sub

    ''' <summary>
    ''' Resets the tallies first, so repeated runs never add onto earlier results.
    ''' </summary>
    Function xCalc()

        mStatA = 0
        mStatB = 0
        mStatC = 0
        mStatD = 0
        mStatX = 0
        mStatOther = 0

        mMax = 0

        UltraProgressBar1.Visible = True

        ' Get Dates

        Dim mFrom, mTo

        mFrom = Microsoft.VisualBasic.Format(mFrom, "yyyyMMdd")
        mTo = Microsoft.VisualBasic.Format(mTo, "yyyyMMdd")

        Dim mTempMKT

        mTempMKT = mTempFolder + "T0000CRM"

        mFrom = Microsoft.VisualBasic.Format(sFrom.Text, "yyyyMMdd")
        mTo = Microsoft.VisualBasic.Format(sTo.Text, "yyyyMMdd")

        ' Open Temp
        Dim mArea

        ' Keeps the area number returned by XUSE. The loop reselects it before each skip so the
        ' cursor moves through the activity file.
        mArea = XUSE(fPCFMKT, "SHARE")

        sx_SetOrder(sx_TagArea("PCFMKT1"))

        Dim mRecs

        mRecs = sx_RecCount()

        sx_Select(mArea)

        sx_GoTop()

        Dim x01

        x01 = 0

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250

        While sx_Eof() = 0

            x01 = x01 + 1

            ' The bar moves one step every 50 records. For example, record 12500 gives X2 = 250,
            ' which reaches Maximum, so x01 goes back to 50 and the bar restarts at 0. The next
            ' update, at x01 = 100, shows 2.
            If x01 Mod 50 = 0 Then

                Dim X2

                X2 = CInt(x01 / 50)

                If X2 >= UltraProgressBar1.Maximum Then
                    x01 = 50
                    X2 = 0
                End If

                UltraProgressBar1.Value = CInt(X2)


                UltraProgressBar1.Refresh()

            End If

            mCliCode = sx_GetString("K_CLIENT")

            Dim xType

            xType = sx_GetString("K_TYPE_ACT")

            Dim mCampanha

            mCampanha = sx_GetString("K_CAMPANHA")

            mVend = sx_GetString("K_VEND")
            mStatus = sx_GetString("K_STATUS")

            Dim mOper

            mOper = sx_GetString("K_OPER")

            Dim mMarc

            ' A date field that starts with a space counts as 1 Jan 1900. Such a record is dropped
            ' whenever the From date is later than that.
            If Mid(sx_GetString("K_DATE"), 1, 1) = Space(1) Then
                mMarc = #1/1/1900#
            Else
                mMarc = xx_GetDateString("K_DATE")
            End If

            xx_GetDateString("K_FOLLOW")

            Dim mAccept

            mAccept = True

            ' Each filter applies only when its box has text. A record must match every filter
            ' that is filled in, so one mismatch sets mAccept to False.
            If Len(Trim(sClient.Text)) > 0 Then
                If Mid(sClient.Text, 1, 8) <> mCliCode Then
                    mAccept = False
                End If
            End If

            If Len(Trim(sVend.EditText)) > 0 Then
                ' The vendor match compares the first three characters of the chosen row's text
                ' with K_VEND.
                If Mid(sVend.EditText, 1, 3) <> mVend Then
                    mAccept = False
                End If
            End If

            If Len(Trim(sCampanha.EditText)) > 0 Then
                If Mid(sCampanha.EditText, 1, 8) <> mCampanha Then
                    mAccept = False
                End If
            End If


            ' Both ends of the range are inclusive: only a date strictly before From or strictly
            ' after To rejects the record.
            If mMarc < sFrom.Text Or mMarc > sTo.Text Then
                mAccept = False
            End If

            If mAccept = True Then
                If mStatus = "A" Then
                    mStatA = mStatA + 1
                ElseIf mStatus = "B" Then
                    mStatB = mStatB + 1
                ElseIf mStatus = "C" Then
                    mStatC = mStatC + 1
                ElseIf mStatus = "D" Then
                    mStatD = mStatD + 1
                ElseIf mStatus = "X" Then
                    mStatX = mStatX + 1
                Else
                    mStatOther = mStatOther + 1
                End If
            End If

            sx_Select(mArea)

            sx_Skip(1)

        End While

        ' Closes every open area once the scan ends. The next XUSE opens the file again on the
        ' following run.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        UltraProgressBar1.Visible = False

        sStatA.Text = mStatA
        sStatB.Text = mStatB
        sStatC.Text = mStatC
        sStatD.Text = mStatD
        sStatX.Text = mStatX
        sStatOther.Text = mStatOther

        ' The total is the sum of all six tallies, so every accepted record is counted exactly
        ' once.
        sTot.Text = mStatA + mStatB + mStatC + mStatD + mStatX + mStatOther

        ' mMax becomes the largest tally. For example, counts 3, 9, 4, 0, 1, 2 give 9.
        mMax = mStatA

        If mStatB > mMax Then mMax = mStatB

        If mStatB > mMax Then mMax = mStatB
        If mStatC > mMax Then mMax = mStatC

        If mStatD > mMax Then mMax = mStatD
        If mStatX > mMax Then mMax = mStatX
        If mStatOther > mMax Then mMax = mStatOther

        ' When nothing matched, xCalc does not redraw here. The load and button handlers still
        ' call xShowGraph afterwards, and it then uses the fallback axis of 100.
        If mMax > 0 Then
            xShowGraph()
        End If

    End Function

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        xCalc()
        xShowGraph()
    End Sub

    ''' <summary>
    ''' Each menu key sets one style field: a template file, the chart type, the frame, 3D on or
    ''' off, value labels or the legend. A key with no case leaves every setting as it was but still
    ''' redraws.
    ''' </summary>
    Private Sub sPopup_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles sPopup.ToolClick
        Dim Key As String = e.Tool.Key
        Select Case Key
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
        xShowGraph()

    End Sub

    ''' <summary>
    ''' Builds the whole chart from the current tallies and style fields. Settings applied after the
    ''' template loads give the final look, so the menu choices decide the legend, labels, 3D, type
    ''' and frame.
    ''' </summary>
    Function xShowGraph()
        ' Show Graph

        Dim mAxis As Integer = mMax * 1.1

        ' mAxis is an Integer, so the 10% headroom is rounded. For example, a top count of 20 gives
        ' an axis of 22, and 45 gives 50. An all-zero result stays 0 and gets 100 here, so the
        ' axis still has a span.
        If mAxis = 0 Then mAxis = 100

        Me.Chart1.ChartAreas("Default").AxisY.Minimum = 0
        Me.Chart1.ChartAreas("Default").AxisY.Maximum = mAxis
        ' The Y axis is hidden, but its 0 to mAxis range still sets the bar heights.
        Me.Chart1.ChartAreas("Default").AxisY.Enabled = Dundas.Charting.WinControl.AxisEnabled.False

        Me.Chart1.Series("Stats").Type = Dundas.Charting.WinControl.SeriesChartType.Column
        Me.Chart1.Series("Stats")("DrawingStyle") = "Default"

        aValores(0) = mStatA
        aValores(1) = mStatB
        aValores(2) = mStatC
        aValores(3) = mStatD
        aValores(4) = mStatX
        aValores(5) = mStatOther

        mCor0 = System.Drawing.Color.RosyBrown
        mCor1 = System.Drawing.Color.Khaki
        mCor2 = System.Drawing.Color.DarkSeaGreen
        mCor3 = System.Drawing.Color.Chocolate
        mCor4 = System.Drawing.Color.Firebrick
        mCor5 = System.Drawing.Color.Olive
        mCor6 = System.Drawing.Color.Tan
        mCor7 = System.Drawing.Color.Beige
        mCor8 = System.Drawing.Color.SaddleBrown
        mCor9 = System.Drawing.Color.Sienna


        ' Open Template

        Chart1.LoadTemplate(mPath9 + mTemplate)

        'Legends

        If mLegendas = True Then
            Chart1.Legends("Default").Enabled = True
        Else
            Chart1.Legends("Default").Enabled = False
        End If

        ' LABELS

        If mLabels = True Then
            ' With this format a count of 1234 shows as 1,234 using the culture's group separator,
            ' and a count of 0 shows no digits.
            Me.Chart1.Series("Stats").LabelFormat = "###,###"
            Me.Chart1.Series("Stats").FontAngle = -45
            Me.Chart1.Series("Stats").ShowLabelAsValue = True
        Else
            Me.Chart1.Series("Stats").ShowLabelAsValue = False
        End If

        ' 3D
        If m3D = True Then
            Chart1.ChartAreas("Default").Area3DStyle.Enable3D = True
        Else
            Chart1.ChartAreas("Default").Area3DStyle.Enable3D = False

        End If

        ' GraphType
        If mGraphType = "Barras" Then
            Me.Chart1.Series("Stats").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            Me.Chart1.Series("Stats")("DrawingStyle") = "Default"
        ElseIf mGraphType = "Cilindro" Then
            ' Cylinders are always drawn in 3D, even when the user chose 2D.
            If m3D = False Then
                Chart1.ChartAreas("Default").Area3DStyle.Enable3D = True
            End If

            Me.Chart1.Series("Stats").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            Me.Chart1.Series("Stats")("DrawingStyle") = "Cylinder"

        ElseIf mGraphType = "Linha" Then
            Me.Chart1.Series("Stats").Type = Dundas.Charting.WinControl.SeriesChartType.Line
        ElseIf mGraphType = "Area" Then
            Me.Chart1.Series("Stats").Type = Dundas.Charting.WinControl.SeriesChartType.Area
        ElseIf mGraphType = "Curva" Then
            Me.Chart1.Series("Stats").Type = Dundas.Charting.WinControl.SeriesChartType.Spline
        ElseIf mGraphType = "Circular" Then
            Me.Chart1.Series("Stats").Type = Dundas.Charting.WinControl.SeriesChartType.Pie
        Else
            ' Each type name that sPopup_ToolClick sets has a branch above. The message box shows
            ' any value that matches none of them.
            MsgBox(mGraphType)
        End If

        ' Frame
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

        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High

        Dim XValues(5) As String

        XValues(0) = "Aber"
        XValues(1) = "Pend"
        XValues(2) = "Fech"
        XValues(3) = "Adia"
        XValues(4) = "Canc"
        XValues(5) = "Outr"

        ' Pairs the six short status labels with aValores index by index, so both arrays must keep
        ' the same status order.
        Me.Chart1.Series("Stats").Points.DataBindXY(XValues, aValores)
        Me.Chart1.DataBind()

        Me.Chart1.Refresh()

    End Function

    ''' <summary>
    ''' Drag state shared by the three mouse handlers. An empty point means no drag is in progress.
    ''' </summary>
    Private mouseDownPoint As Point = Point.Empty
    Private origYAngle As Integer = 0
    Private origXAngle As Integer = 0

    ''' <summary>
    ''' Saves where the press happened and the angles at that moment. MouseMove measures each
    ''' rotation from this fixed start, not from the previous move.
    ''' </summary>
    Private Sub chart1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Chart1.MouseDown
        ' Begin dragging the mouse.
        Chart1.Cursor = Cursors.NoMove2D
        mouseDownPoint = New Point(e.X, e.Y)
        origYAngle = Chart1.ChartAreas(0).Area3DStyle.YAngle
        origXAngle = Chart1.ChartAreas(0).Area3DStyle.XAngle
    End Sub

    Private Sub chart1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Chart1.MouseUp
        ' Stop dragging the mouse.
        Chart1.Cursor = Cursors.Default
        mouseDownPoint = Point.Empty
    End Sub

    ''' <summary>
    ''' Horizontal movement turns the Y angle one degree per pixel, wrapping within -180 to 180. For
    ''' example, a start of 178 with dx = 5 goes 179, 180, -179, -178, -177. Vertical movement turns
    ''' the X angle the same way, wrapping within -90 to 90.
    ''' </summary>
    Private Sub chart1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Chart1.MouseMove
        ' See if we're dragging.
        If Not mouseDownPoint.IsEmpty Then
            ' We're dragging. Set the angles.
            Dim dx As Integer = mouseDownPoint.X - e.X
            Dim newAngle As Integer = origYAngle
            Dim i As Integer = 0
            Do While i <> dx
                If dx > 0 Then
                    If newAngle >= 180 Then newAngle = -180
                    newAngle += 1
                Else
                    If newAngle <= -180 Then newAngle = 180
                    newAngle -= 1
                End If
                If dx > 0 Then i += 1 Else i -= 1
            Loop
            Chart1.ChartAreas(0).Area3DStyle.YAngle = newAngle

            Dim dy As Integer = e.Y - mouseDownPoint.Y
            newAngle = origXAngle
            i = 0
            Do While i <> dy
                If dy > 0 Then
                    If newAngle >= 90 Then newAngle = -90
                    newAngle += 1
                Else
                    If newAngle <= -90 Then newAngle = 90
                    newAngle -= 1
                End If
                If dy > 0 Then i += 1 Else i -= 1
            Loop
            Chart1.ChartAreas(0).Area3DStyle.XAngle = newAngle

            ' Redraw.
            Chart1.Invalidate()
            ' Invalidate followed by Update repaints the chart at once, so the rotation follows
            ' the mouse while dragging.
            Chart1.Update()
        End If
    End Sub

    ''' <summary>
    ''' When the vendor picker gains focus, the client box is cut to its first eight characters.
    ''' That is the only part the client filter in xCalc compares.
    ''' </summary>
    Private Sub sVend_Enter(sender As Object, e As EventArgs) Handles sVend.Enter
        sClient.Text = Mid(sClient.Text, 1, 8)
        sClient.Refresh()
    End Sub
End Class
