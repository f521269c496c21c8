' Event handlers for the sales totals form. The colour pickers and the map type selector redraw
' the chart through xShowGraph, mouse drags rotate the chart's 3D area, and the client box
' switches between code entry and name lookup. The width of sCliCode is the mode flag: mWid1 means
' codes and mWid2 means names. Any path that leaves name mode goes through xPosCli, which resolves
' the name into mCliCode before btnCalc_Click seeks by code and computes totals.
Imports Apollo.ApolloAPI

Partial Public Class PCFGRA_162_Totais_de_Vendas
    Inherits System.Windows.Forms.Form

    Private Sub sPopup_ToolValueChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolEventArgs) Handles sPopup.ToolValueChanged

        ' All three tools are cast on every change, so gAno1, gAno2 and gAno3 must be colour
        ' picker tools. A change from any other tool leaves the colours and the chart untouched.
        Dim pickerTool As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool

        pickerTool = DirectCast(sPopup.Tools("gAno1"), Infragistics.Win.UltraWinToolbars.PopupColorPickerTool)

        Dim pickerTool1 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool

        pickerTool1 = DirectCast(sPopup.Tools("gAno2"), Infragistics.Win.UltraWinToolbars.PopupColorPickerTool)

        Dim pickerTool2 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool

        pickerTool2 = DirectCast(sPopup.Tools("gAno3"), Infragistics.Win.UltraWinToolbars.PopupColorPickerTool)

        If e.Tool.Key = "gAno1" Then
            mCor1 = pickerTool.SelectedColor
            xShowGraph()
        ElseIf e.Tool.Key = "gAno2" Then
            mCor2 = pickerTool1.SelectedColor
            xShowGraph()
        ElseIf e.Tool.Key = "gAno3" Then
            mCor3 = pickerTool2.SelectedColor
            xShowGraph()
        End If

    End Sub
    Private Sub chart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseDown
        Chart1.Cursor = Cursors.NoMove2D
        ' MouseMove applies the whole drag offset to these starting angles, not to the angles from
        ' the previous move event.
        MouseDownPoint = New Point(e.X, e.Y)
        origYAngle = (DirectCast(Chart1.ChartAreas(0), Dundas.Charting.WinControl.ChartArea3D)).Area3DStyle.YAngle
        origXAngle = (DirectCast(Chart1.ChartAreas(0), Dundas.Charting.WinControl.ChartArea3D)).Area3DStyle.XAngle
    End Sub
    Private Sub chart1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseUp
        Chart1.Cursor = Cursors.Default
        ' An empty point ends the drag, because MouseMove rotates only while the point is not
        ' empty.
        MouseDownPoint = Point.Empty
    End Sub
    Private Sub chart1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseMove
        If Not mouseDownPoint.IsEmpty Then
            ' Dragging left makes dx positive and raises YAngle by one degree per pixel, wrapping
            ' past 180 to -179. For example, 178 with dx 3 steps to 179, then 180, then -179.
            ' Dragging right lowers the angle, wrapping past -180 to 179.
            Dim dx As Integer = mouseDownPoint.X - e.X
            Dim newAngle As Integer = origYAngle
            Dim t As Integer = 0

            While t <> dx
                If dx > 0 Then
                    If newAngle >= 180 Then
                        newAngle = -180
                    End If
                    newAngle += 1
                Else
                    If newAngle <= -180 Then
                        newAngle = 180
                    End If
                    newAngle -= 1
                End If
                If dx > 0 Then
                    t += 1
                Else
                    t -= 1
                End If
            End While
            DirectCast(Chart1.ChartAreas(0), Dundas.Charting.WinControl.ChartArea3D).Area3DStyle.YAngle = newAngle

            ' Dragging down raises XAngle by one degree per pixel within -90 to 90, wrapping the
            ' same way. For example, 89 with dy 3 gives 90, then -89, then -88.
            Dim dy As Integer = e.Y - mouseDownPoint.Y
            Dim newAngle2 As Integer = origXAngle
            Dim t2 As Integer = 0
            While t2 <> dy
                If dy > 0 Then
                    If newAngle2 >= 90 Then
                        newAngle2 = -90
                    End If
                    newAngle2 += 1
                Else
                    If newAngle2 <= -90 Then
                        newAngle2 = 90
                    End If
                    newAngle2 -= 1
                End If
                If dy > 0 Then
                    t2 += 1
                Else
                    t2 -= 1
                End If
            End While
            DirectCast(Chart1.ChartAreas(0), Dundas.Charting.WinControl.ChartArea3D).Area3DStyle.XAngle = newAngle2
            ' Update repaints at once after Invalidate, so the chart follows the cursor during the
            ' drag.
            Chart1.Invalidate()
            Chart1.Update()
        End If
    End Sub
    ''' <summary>
    ''' Turns a name into a client code by seeking in NORVALIA2 order and writing C_CLIENT back to the
    ''' box. It also restores the narrow code layout.
    ''' </summary>
    Function xPosCli()
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim mText As String = Trim(sCliCode.Text)
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        Dim mSearch = Trim(mText)
        sx_Seek(mSearch)
        If sx_Eof() <> 0 Then
            MsgBox(mSearch & " - Not found")
        End If
        ' The code is kept in mCliCode, and btnCalc_Enter writes it back into the box after
        ' rebuilding the list.
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        ' A click in code mode widens the box for name search. A click in name mode calls xPosCli,
        ' which restores the narrow width before btnCalc gets focus, so btnCalc_Enter finds code
        ' mode and does not look the name up again.
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            xPosCli()
            btnCalc.Focus()
        End If
        ' Reloaded after the toggle so the list matches the new mode, with codes in NORVALIA1 order
        ' or names in NORVALIA2 order.
        sCliCode.Items.Clear()
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()
    End Sub
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        If sTodos.Checked = False And Trim(sCliCode.Text) = "" Then
            MsgBox("Introduza primeiro um código de Cliente", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' A name still in the box is resolved first, because the seek below uses the NORVALIA1
        ' code order.
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
        Dim mParam
        If sTodos.Checked = False Then
            DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_Seek(sCliCode.Text)
            ' The sought record number goes to Dranovik1.mPointerP2 before xLoadClientData runs.
            ' When sTodos is checked, no record is sought and mFunction is set to "All".
            Dranovik1.mPointerP2 = sx_RecNo()
            sx_Close()
            xLoadClientData(mParam)
        Else
            Dranovik1.mFunction = "All"
        End If
        xCalcFaturas()
        xShowGraph()
    End Sub
    Private Sub btnCalc_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.Enter
        ' Entering btnCalc while in name mode resolves the name and refills the list with codes in
        ' NORVALIA1 order.
        If sCliCode.Width = mWid2 Then
            xPosCli()
            sCliCode.Items.Clear()
            DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            Loop
            sx_Close()
            sCliCode.Text = mCliCode
        End If
    End Sub
    Private Sub sMapType_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMapType.ValueChanged
        xShowGraph()
    End Sub
End Class
