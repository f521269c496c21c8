' Builds the hover tooltip for the "Vendas" chart and highlights matching bars while the mouse is
' over a data point. The tooltip text comes from xTips, looked up by the hovered point's index.
' mSerie selects the layout: "T" means 12 points in three blocks of four, and "M" means 36 points
' in three blocks of twelve. On each hover, every point first gets its block colour (mCor1, mCor2
' or mCor3). Then the point at the same position in each of the three blocks is painted with a
' translucent teal, so one position can be compared across the three blocks.
Imports Microsoft.VisualBasic.Compatibility
Imports CrystalDecisions.Shared

Imports Microsoft.Office.Interop
Imports CrystalDecisions.CrystalReports.Engine
Imports Infragistics.Win.UltraWinGrid.ExcelExport

Imports System.Drawing.Imaging
Imports System.Drawing.Color
Imports VB = Microsoft.VisualBasic

Partial Public Class PCFGRA_162_Totais_de_Vendas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs each time the chart asks for tooltip text, so the recolouring below happens on every
    ''' hover over a point and not just once.
    ''' </summary>
    Private Sub Chart1_GetToolTipText(ByVal sender As System.Object, ByVal e As Dundas.Charting.WinControl.ToolTipEventArgs) Handles Chart1.GetToolTipText
        ' Only data-point hits are handled; hovering over axes, legend or background leaves e.Text
        ' and all point colours as they were.
        Select Case e.HitTestResult.ChartElementType
            Case Dundas.Charting.WinControl.ChartElementType.DataPoint

                ' Declared as Object, so the index comparisons below are late-bound numeric
                ' comparisons on the boxed point index.
                Dim index As Object = e.HitTestResult.PointIndex

                ' xTips must hold one entry per chart point, aligned by index; for example,
                ' hovering point 5 shows xTips(5).
                e.Text = xTips(index)

                ' ARGB with alpha 120 makes the highlight semi-transparent, so the underlying
                ' chart background still shows through.
                Dim mAzul As Object = System.Drawing.Color.FromArgb(120, 0, 155, 155)

                ' Any mSerie other than "T" or "M" sets the tooltip only and leaves the colours
                ' untouched.
                If mSerie = "T" Then

                    ' All twelve points are reset to their block colour before highlighting, which
                    ' clears the previous hover's highlight; the series must have at least 12
                    ' points or Points(cont) fails.
                    For cont As Integer = 0 To 3
                        '0,1,2,3
                        Me.Chart1.Series("Vendas").Points(cont).Color = mCor1
                    Next

                    For cont As Integer = 4 To 7
                        '4,5,6,7
                        Me.Chart1.Series("Vendas").Points(cont).Color = mCor2
                    Next

                    ' The third block of four, points 8 to 11, takes mCor3.
                    For cont As Integer = 8 To 11
                        '8,9,10,11
                        Me.Chart1.Series("Vendas").Points(cont).Color = mCor3
                    Next

                    ' The highlighted group is the hovered point's position within its block of
                    ' four (index Mod 4); for example, index 6 gives position 2, so points 2, 6
                    ' and 10 turn teal. An index above 11 matches no branch, so only the reset
                    ' applies.
                    If index = 0 Or index = 4 Or index = 8 Then
                        Me.Chart1.Series("Vendas").Points(0).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(4).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(8).Color = mAzul
                    ElseIf index = 1 Or index = 5 Or index = 9 Then
                        Me.Chart1.Series("Vendas").Points(1).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(5).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(9).Color = mAzul
                    ElseIf index = 2 Or index = 6 Or index = 10 Then
                        Me.Chart1.Series("Vendas").Points(2).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(6).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(10).Color = mAzul
                    ElseIf index = 3 Or index = 7 Or index = 11 Then
                        Me.Chart1.Series("Vendas").Points(3).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(7).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(11).Color = mAzul
                    End If

                ElseIf mSerie = "M" Then

                    ' The same reset for the twelve-per-block layout; it needs at least 36 points
                    ' in the series, and it must run before the highlight or the highlight would
                    ' be overwritten.
                    For cont As Integer = 0 To 11
                        '0,1,2,3..11
                        Me.Chart1.Series("Vendas").Points(cont).Color = mCor1
                    Next

                    For cont As Integer = 12 To 23
                        '12,13,14...23
                        Me.Chart1.Series("Vendas").Points(cont).Color = mCor2
                    Next

                    For cont As Integer = 24 To 35
                        '24,25,26...35
                        Me.Chart1.Series("Vendas").Points(cont).Color = mCor3
                    Next

                    ' Position within a block of twelve (index Mod 12) picks the group; for
                    ' example, index 17 gives position 5, so points 5, 17 and 29 are highlighted.
                    If index = 0 Or index = 12 Or index = 24 Then
                        Me.Chart1.Series("Vendas").Points(0).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(12).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(24).Color = mAzul
                    ElseIf index = 1 Or index = 13 Or index = 25 Then
                        Me.Chart1.Series("Vendas").Points(1).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(13).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(25).Color = mAzul
                    ElseIf index = 2 Or index = 14 Or index = 26 Then
                        Me.Chart1.Series("Vendas").Points(2).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(14).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(26).Color = mAzul
                    ElseIf index = 3 Or index = 15 Or index = 27 Then
                        Me.Chart1.Series("Vendas").Points(3).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(15).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(27).Color = mAzul
                    ElseIf index = 4 Or index = 16 Or index = 28 Then
                        Me.Chart1.Series("Vendas").Points(4).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(16).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(28).Color = mAzul
                    ElseIf index = 5 Or index = 17 Or index = 29 Then
                        Me.Chart1.Series("Vendas").Points(5).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(17).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(29).Color = mAzul
                    ElseIf index = 6 Or index = 18 Or index = 30 Then
                        Me.Chart1.Series("Vendas").Points(6).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(18).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(30).Color = mAzul
                    ElseIf index = 7 Or index = 19 Or index = 31 Then
                        Me.Chart1.Series("Vendas").Points(7).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(19).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(31).Color = mAzul
                    ElseIf index = 8 Or index = 20 Or index = 32 Then
                        Me.Chart1.Series("Vendas").Points(8).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(20).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(32).Color = mAzul
                    ElseIf index = 9 Or index = 21 Or index = 33 Then
                        Me.Chart1.Series("Vendas").Points(9).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(21).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(33).Color = mAzul
                    ElseIf index = 10 Or index = 22 Or index = 34 Then
                        Me.Chart1.Series("Vendas").Points(10).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(22).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(34).Color = mAzul
                    ElseIf index = 11 Or index = 23 Or index = 35 Then
                        ' The last branch covers position 11, the final point of each block;
                        ' together the twelve branches cover indices 0 to 35.
                        Me.Chart1.Series("Vendas").Points(11).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(23).Color = mAzul
                        Me.Chart1.Series("Vendas").Points(35).Color = mAzul
                    End If

                End If

        End Select
    End Sub

    Private Sub sPopup_PropertyChanged(ByVal sender As Object, ByVal e As Infragistics.Win.PropertyChangedEventArgs) Handles sPopup.PropertyChanged

    End Sub


End Class
