' Shows transformation records in Grid1 one page (Dranovik1.NumRows rows) at a time, each with the
' name of its product. Load sets the grid up as a read-only, row-select list, sets
' Dranovik1.mPointerT1 to zero and calls Show_Data. Show_Data reads the transformation table from
' the record in mPointerT1, looks each product code up in the product table, and fills the grid.
' Dragging VScroll1 finds a record by its relative position and stores its number in mPointerT1.
' Releasing the mouse then calls Show_Data again, which redraws the page from that record.
Imports PureComponents.NicePanel
Imports Microsoft.VisualBasic
Imports Infragistics.Win.UltraWinStatusBar
Imports C1.Win.C1FlexGrid
Imports System
Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports System.Security.Permissions
Imports Infragistics.Win.UltraWinTabControl
Imports Apollo.ApolloAPI
Imports System.DirectoryServices
Public Class PCFPRO_Fabrico_Estruturas

    Private Sub PCFPRO_Fabrico_Estruturas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '___ Preparar o numero de linhas do scrollbar_______________
        Dranovik1.NumRows = 27
        ' A count of 1 keeps only the first row. Show_Data clears back to it and appends its data
        ' rows below it.
        Grid1.Rows.Count = 1        

        Grid1.Rows.MinSize = 21

        Grid1.AllowEditing = False
        Grid1.AllowSorting = AllowSortingEnum.None
        Grid1.SelectionMode = SelectionModeEnum.Row

        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never

        Grid1.ShowCursor = False

        ' Zero is the signal that makes Show_Data jump to the last page of records instead of to a
        ' stored record.
        Dranovik1.mPointerT1 = 0

        Me.Refresh()

        Show_Data()

        Me.Grid1.Focus()

        MsgBox("Atenção: modelo antigo das estruturas usando um flat file")

    End Sub

    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        ' Disposing the form closes the screen. No table is held open between calls, so there is
        ' nothing else to release.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Fills at most NumRows grid rows, starting at mPointerT1, and leaves mPointerT1 on the first
    ''' record shown. It always returns True.
    ''' </summary>
    Private Function Show_Data()

        '
        ' Carregar Transformações para o ecrã
        '
        Dim Sel01 = DranovikX.XUSE(Dranovik1.fPCFTRS, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFTRS1"))

        Dim Sel02 = DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
        ' The PCFPRO1 order is the index that sx_Seek searches later when a product code is looked
        ' up.
        Call sx_SetOrder(sx_TagArea("PCFPRO1"))

        Call sx_Select(Sel01)

        Dranovik1.TotRec = sx_RecCount()

        Grid1.Rows.Count = 1
        '
        Dim Loop1
        '
        If Dranovik1.TotRec > 0 Then

            If Dranovik1.mPointerT1 = 0 Then
                Call sx_GoBottom()
                ' With NumRows = 27, going to the last record and skipping back 26 leaves the
                ' cursor where the 27 last records begin. The loop then shows the final page.
                Call sx_Skip(-Dranovik1.NumRows + 1)
                VScroll1.Value = VScroll1.Maximum
            Else
                Call sx_Go(Dranovik1.mPointerT1)
            End If
        Else
            If Loop1 = True Then
                If sx_Eof() Then
                    Dranovik1.mPointerT1 = 0
                End If
                Dranovik1.mPointerT1 = sx_RecNo()
                Loop1 = False
            End If
            Call sx_Go(Dranovik1.mPointerT1)
        End If

        Dim i As Integer = 1
        Dim sType
        Dim sNome

        ' Storing the top record here lets the next call redraw the same page.
        Dranovik1.mPointerT1 = sx_RecNo()

        While sx_Eof() = 0 And i <= Dranovik1.NumRows
            'Ler propriedades e
            If sx_GetString("T_TYPE01") = "O" Then
                sType = sx_GetString("T_PROD01")
            ElseIf sx_GetString("T_TYPE02") = "O" Then
                sType = sx_GetString("T_PROD02")
            ElseIf sx_GetString("T_TYPE03") = "O" Then
                sType = sx_GetString("T_PROD03")
            ElseIf sx_GetString("T_TYPE04") = "O" Then
                sType = sx_GetString("T_PROD04")
            ElseIf sx_GetString("T_TYPE05") = "O" Then
                sType = sx_GetString("T_PROD05")
            ElseIf sx_GetString("T_TYPE06") = "O" Then
                sType = sx_GetString("T_PROD06")
            ElseIf sx_GetString("T_TYPE07") = "O" Then
                sType = sx_GetString("T_PROD07")
            ElseIf sx_GetString("T_TYPE08") = "O" Then
                sType = sx_GetString("T_PROD08")
            ElseIf sx_GetString("T_TYPE09") = "O" Then
                sType = sx_GetString("T_PROD09")
            ElseIf sx_GetString("T_TYPE10") = "O" Then
                sType = sx_GetString("T_PROD10")
            ElseIf sx_GetString("T_TYPE11") = "O" Then
                sType = sx_GetString("T_PROD11")
            ElseIf sx_GetString("T_TYPE12") = "O" Then
                sType = sx_GetString("T_PROD12")
            ElseIf sx_GetString("T_TYPE13") = "O" Then
                sType = sx_GetString("T_PROD13")
            ElseIf sx_GetString("T_TYPE14") = "O" Then
                    sType = sx_GetString("T_PROD14")
            ElseIf sx_GetString("T_TYPE15") = "O" Then
                    sType = sx_GetString("T_PROD15")
            ElseIf sx_GetString("T_TYPE16") = "O" Then
                    sType = sx_GetString("T_PROD16")
            ElseIf sx_GetString("T_TYPE17") = "O" Then
                    sType = sx_GetString("T_PROD17")
            ElseIf sx_GetString("T_TYPE18") = "O" Then
                    sType = sx_GetString("T_PROD18")
            ElseIf sx_GetString("T_TYPE19") = "O" Then
                    sType = sx_GetString("T_PROD19")
            Else
                    sType = "????????"
            End If

            If sType = "????????" Then
                sNome = "Desconhecido"
            Else
                ' The product lookup moves the current area to Sel02. A missing code shows "Not
                ' found", while a record with no "O" slot shows "Desconhecido" without any seek.
                Call sx_Select(Sel02)

                Call sx_Seek(sType)

                If sx_Found = True Then

                    sNome = sx_GetString("P_NAME")

                Else
                    sNome = "Not found"
                End If
            End If

            ' Switching back to Sel01 is needed before the fields are read and before sx_Skip, or
            ' both would act on the product table.
            Call sx_Select(Sel01)
            ' The leading tab leaves the grid's first column empty, so the data starts in the
            ' second column.
            Dim sTemp As String = vbTab

            sTemp = sTemp & sx_GetString("T_IDENT") & vbTab
            sTemp = sTemp & sx_GetString("T_DESCR") & vbTab

            sTemp = sTemp & sType & vbTab
            sTemp = sTemp & sNome & vbTab
            ' The record number goes in the last column.
            sTemp = sTemp & sx_RecNo()

            Grid1.AddItem(sTemp)

            Call sx_Skip(1)

            i = i + 1
        End While

        ' Both tables are closed after every redraw and opened again on the next call.
        Call sx_CloseAll()

        Me.Grid1.Focus()

        Return True

    End Function

    Private Sub VScroll1_Scroll(sender As Object, e As ScrollEventArgs) Handles VScroll1.Scroll

        Dim vScroll As Object = e.NewValue

        ' The thumb value is divided by 91 to get a relative position for d4positionSet; for
        ' example, 45 gives 45 / 91 ≈ 0.4945 before Dranovik1.Round.
        Dim mPointer = Dranovik1.Round(e.NewValue / 91, 2)

        Dim d As Integer

        Dranovik1.cb = CodeBase.code4init()
        Dranovik1.db = CodeBase.d4open(Dranovik1.cb, Dranovik1.fPCFTRS)

        Tag = CodeBase.d4tag(Dranovik1.db, "PCFTRS1")
        Call CodeBase.d4tagSelect(Dranovik1.db, Tag)

        Dranovik1.rc = CodeBase.d4positionSet(Dranovik1.db, mPointer)
        ' Only the record number is kept here. The grid itself is refreshed on MouseUp, not while
        ' the thumb is still moving.
        Dranovik1.mPointerT1 = CodeBase.d4recNo(Dranovik1.db)

        Dim Top01 As Object
        d = CodeBase.d4field(Dranovik1.db, "T_IDENT")

        ' The T_IDENT of the target record appears as a tooltip while dragging, so the user can
        ' see where the page will start.
        Top01 = CodeBase.f4str(d)        
        ToolTip1.SetToolTip(Me.VScroll1, Top01)

        ' This releases the CodeBase session opened above for this single event.
        Dranovik1.rc = CodeBase.code4initUndo(Dranovik1.cb)

        Dim Confirm01 = True

    End Sub

    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp

        ' Redraws the grid from the mPointerT1 set during the last Scroll event.
        Call Show_Data()

    End Sub

End Class
