' Keeps a form's report options in step with its type selector, and sizes the columns of an Excel
' sheet to fit their text. A change of type resets the sP check boxes, empties Grid1 and disables
' btnExport. AutoSizeColumns measures each cell's displayed text and sets each column to the
' widest one.
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports System.Drawing

Partial Public Class PCFMAP_156_RevisãoFaturação
    Inherits System.Windows.Forms.Form

    Private Sub sTipoMapa_ValueChanged(sender As Object, e As EventArgs) Handles sTipoMapa.ValueChanged
        ' Index 0 checks sP4 and sP7; any other index checks only sP4.
        If sTipoMapa.CheckedIndex = 0 Then
            sP1.Checked = False
            sP2.Checked = False
            sP3.Checked = False
            sP4.Checked = True
            sP5.Checked = False
            sP6.Checked = False
            sP7.Checked = True
        Else
            sP1.Checked = False
            sP2.Checked = False
            sP3.Checked = False
            sP4.Checked = True
            sP5.Checked = False
            sP6.Checked = False
            sP7.Checked = False
        End If

        ' Both branches reach this point, so every change of type empties the grid and disables
        ' export.
        btnExport.Enabled = False
        Grid1.Rows.Count = 0
    End Sub

    Private Sub AutoSizeColumns(sheet As XLSheet)
        ' A screen Graphics is used only to measure text, and Using disposes it.
        Using gfx As Graphics = Graphics.FromHwnd(IntPtr.Zero)

            Dim i As Integer
            For i = 0 To sheet.Columns.Count - 1
                'for each column in the sheet
                Dim w As Integer = -1
                Dim j As Integer
                For j = 0 To sheet.Rows.Count - 1 'loop through all the rows

                    'get the cell value and style
                    Dim v As Object = sheet(j, i).Value
                    If Not v Is Nothing Then
                        Dim s As [String] = v.ToString()
                        Dim style As XLStyle = sheet(j, i).Style
                        'compute string and style's maximum width
                        If Not style Is Nothing AndAlso style.Format.Length > 0 AndAlso TypeOf v Is IFormattable Then
                            'apply format to the string using internal style.Format
                            Dim fmt As String = XLStyle.FormatXLToDotNet(style.Format)
                            ' The Excel format is converted to a .NET format so the number is
                            ' measured as it is shown.
                            s = DirectCast(v, IFormattable).ToString(fmt, System.Globalization.CultureInfo.CurrentCulture)
                        End If

                        Dim cellFont As Font = C1XLBook1.DefaultFont
                        If Not style Is Nothing AndAlso style.Font IsNot Nothing Then
                            cellFont = style.Font
                        End If

                        ' "XX" adds about two characters of padding, and Ceiling rounds a width of
                        ' 57.3 up to 58 pixels.
                        Dim cellSize As System.Drawing.Size = System.Drawing.Size.Ceiling(gfx.MeasureString(s + "XX", cellFont))
                        If cellSize.Width > w Then
                            w = cellSize.Width
                        End If
                    End If
                Next j


                ' The width is measured in pixels but the column takes twips, hence the
                ' conversion.
                If w > -1 Then
                    'set reasonable cell width
                    sheet.Columns(i).Width = C1XLBook.PixelsToTwips(w)
                End If
            Next i
        End Using
    End Sub


End Class
