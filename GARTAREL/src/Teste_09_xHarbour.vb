' Loads a project file chosen by the user and splits it into plain setting lines and bracketed
' section headers, then lets the user rebuild and save it with the headers in grouped order.
' Choosing a file fills sBox1 and calls xLoadGrids, which keeps the non-header lines in
' xListOfVariables and puts each header into Grid1 with a group number. OK reads the sorted grid
' back and writes the kept lines followed by the headers into sBox2. Save then overwrites the same
' file with sBox2. The string fields are shared by these handlers, so OK has data only after a
' load.
Imports System.IO
Public Class Teste_09_xHarbour
    ''' <summary>
    ''' Holds the kept non-header lines, each ending in CRLF. It is reset by xLoadGrids and by the
    ''' first clear button.
    ''' </summary>
    Dim xListOfVariables As String = ""
    Dim xListOfPrograms As String = ""
    Dim xNewProject As String = ""
    Private Sub Teste_09_xHarbour_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sFiles.Text = mFicheiro
        ' Only the fixed header row stays, and the data rows come from xLoadGrids.
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.SingleColumn
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = True
        ' These flags drive the UseColSort call in xLoadGrids, so rows sort by group number and
        ' then by header text.
        Grid1.Cols(1).Sort = C1.Win.C1FlexGrid.SortFlags.Ascending
        Grid1.Cols(2).Sort = C1.Win.C1FlexGrid.SortFlags.Ascending
    End Sub

    Private Sub sSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSelect.Click
        Dim sdialog As OpenFileDialog = New OpenFileDialog
        sdialog.FileName = "*.xbp"
        sdialog.InitialDirectory = "E:\XPCF"
        If sdialog.ShowDialog() = DialogResult.OK Then
            sFiles.Text = sdialog.FileName
            mFicheiro = Trim(sFiles.Text)
            sBox1.Text = xReadTextFile(mFicheiro)
            xLoadGrids()
        End If
    End Sub
    Public Function xLoadGrids()
        Dim xLine As String
        Dim xProcessExtra As Boolean
        Dim xResponse As String

        xListOfVariables = ""
        xListOfPrograms = ""
        xNewProject = ""

        Grid1.Clear()
        Grid1.Rows.Count = 1
        Grid1.Cols(0).Width = 20
        Grid1.Cols(1).Width = 45
        Grid1.Cols(2).Width = 250

        ' The second argument lets the reader detect the encoding from a byte order mark.
        Dim sr As StreamReader = New StreamReader(mFicheiro, True)
        xResponse = ""
        ' After the last line, the loop runs once more with xLine as Nothing. Trim and Mid treat
        ' it as empty, so nothing is added on that pass.
        Do
            xLine = sr.ReadLine()
            xProcessExtra = True
            ' Blank lines, one-character lines and the three bare flag assignments are left out of
            ' the kept lines.
            If Len(Trim(xLine)) < 2 Then
                xProcessExtra = False
            End If
            If Trim(xLine) = "MYC_FLAGS =" Then
                xProcessExtra = False
            End If
            If Trim(xLine) = "MYDEFINES =" Then
                xProcessExtra = False
            End If
            If Trim(xLine) = "MYPRG_FLAGS =" Then
                xProcessExtra = False
            End If
            ' A header never goes into the kept lines. For example, "[Zlib]" becomes the row
            ' tab,2,"[ZLIB]", with the group in column 1 and the upper-cased header in column 2. A
            ' header that matches none of the three prefixes reuses whatever mGrupo held before.
            If Mid(xLine, 1, 1) = "[" Then
                xProcessExtra = False
                xListOfPrograms = xListOfPrograms & xLine.ToUpper & vbCrLf
                If Mid(xLine.ToUpper, 1, 9) = "[CALVALIX" Then
                    mGrupo = 1
                ElseIf Mid(xLine.ToUpper, 1, 2) = "[Z" Then
                    mGrupo = 2
                ElseIf Mid(xLine.ToUpper, 1, 7) = "[FUNCKY" Then
                    mGrupo = 3
                End If
                xResponse = vbTab
                xResponse = xResponse & mGrupo & vbTab
                xResponse = xResponse & xLine.ToUpper & vbTab
                Grid1.AddItem(xResponse)
            End If
            If xProcessExtra Then
                xListOfVariables = xListOfVariables & xLine & vbCrLf
            End If
        Loop Until xLine Is Nothing
        sr.Close()
        Grid1.Sort(C1.Win.C1FlexGrid.SortFlags.UseColSort, 1, 2)
        Grid1.Refresh()
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Overwrites the file at mFicheiro with sBox2 as it stands, which stays empty unless OK or
        ' manual editing has filled it.
        Dim sw As StreamWriter = New StreamWriter(mFicheiro)
        sw.Write(sBox2.Text)
        sw.Close()
        MsgBox("Salvou o Projecto")
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim xCol1 As Object
        xListOfPrograms = ""
        ' Reads column 2 from the first data row down, in the grid's current sorted order. A blank
        ' line separates the kept lines from these headers in sBox2.
        For r As Integer = Grid1.Rows.Fixed To Grid1.Rows.Count - 1
            xCol1 = Grid1.GetData(r, 2)
            xListOfPrograms = xListOfPrograms & xCol1 & vbCrLf
        Next
        sBox2.Text = xListOfVariables & vbCrLf & xListOfPrograms
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Dispose()
    End Sub

    Private Sub btnClear2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear2.Click
        sBox2.Text = ""
        sBox2.Refresh()
    End Sub
    Private Sub btnClear1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear1.Click
        ' Brings the shared lists and the grid back to the empty state that xLoadGrids starts
        ' from. sBox2 is only repainted here, not cleared.
        xListOfVariables = ""
        xListOfPrograms = ""
        xNewProject = ""
        sBox1.Text = ""
        sBox2.Refresh()

        Grid1.Clear()
        Grid1.Rows.Count = 1
        Grid1.Cols(0).Width = 20
        Grid1.Cols(1).Width = 45
        Grid1.Cols(2).Width = 250
        Grid1.Refresh()
    End Sub
End Class
