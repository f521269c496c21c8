' Shows one campaign record and its client lines, read through the sx_ data-file routines. On
' load, the header fields are filled from the campaign file at the record number held in
' Dranovik1.mPointerP2. The matching item lines are then listed in Grid1, keyed on the campaign
' number now shown in sNumber. The Prev and Next buttons move that shared pointer one step in
' PCFCAM1 order and reload both parts. Each routine opens its file with XUSE and closes it with
' sx_Close before it returns.
Imports Infragistics.Documents
Imports Infragistics.Documents.Excel
Imports Infragistics
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinSchedule
Imports System.Data.SqlClient
Imports System.math
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports VB = Microsoft.VisualBasic
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Security.Permissions
Imports System.Windows.Forms
Imports System.Data.SqlTypes
Imports Apollo.ApolloAPI

Public Class NORVALIA_CRM_View_Campanha
    Inherits System.Windows.Forms.Form

    Private Sub NORVALIA_CRM_View_Campanha_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This call must come first, because xLoadItems takes its campaign number from
        ' sNumber.Text.
        Me.xLoadCampanha()
        Me.xLoadItems()
    End Sub

    ''' <summary>
    ''' Shows the campaign at record number Dranovik1.mPointerP2, not a key seek.
    ''' </summary>
    Function xLoadCampanha()

        XUSE(Dranovik1.fPCFCAM, "SHARE")

        '/////////////////////////////////////////////////////////
        'Seek on Key
        '----------
        sx_Go(Dranovik1.mPointerP2)

        Me.sNumber.Text = sx_GetString("C_CAMPANHA")
        Me.sCampNm.Text = sx_GetString("C_CAMP_NM")
        Me.sDate.Text = xx_GetDateString("C_DATE")
        Me.sLimit.Text = xx_GetDateString("C_LIMIT")
        Me.sTipoCli.Text = sx_GetString("C_TIPO_CLI")
        Me.sRegion.Text = sx_GetString("C_REGIAO")
        Me.sVend.Text = sx_GetString("C_VEND")
        Me.sTipoAct.Text = sx_GetString("C_TIPO_ACT")
        ' Only "S" ticks the follow-up box; any other value, including an empty one, clears it.
        If sx_GetString("C_FOLLOW") = "S" Then
            Me.sFollowUp.Checked = True
        Else
            Me.sFollowUp.Checked = False
        End If

        Me.sDescr.Text = sx_GetString("C_DESCR")
        ' The Double is put into Text through Visual Basic's implicit conversion to string.
        Me.sCompras.Text = sx_GetDouble("C_COMPRAS")
        Me.sAfter.Text = xx_GetDateString("C_AFTER")
        Me.sFamilias.Text = sx_GetString("C_FAMILIAS")
        sx_Close()
    End Function

    Function xLoadItems()
        Dim mLine As String = ""
        Dim mCampaign

        Dim Counter As Integer

        mCampaign = Me.sNumber.Text

        ' Cutting the grid back to one row stops lines from the previous campaign staying on
        ' screen when Prev or Next reloads.
        Me.Grid1.Rows.Count = 1

        XUSE(Dranovik1.fPCFCAI, "SHARE")
        '/////////////////////////////////////////////////////////
        'Macro - Setting current area index
        '----------------------------------
        sx_SetOrder(sx_TagArea("PCFCAI1"))

        '/////////////////////////////////////////////////////////
        'Seek on Key
        '----------
        sx_Seek(mCampaign)

        ' The seek uses the PCFCAI1 order and the loop runs only while C_CAMPANHA matches, so a
        ' campaign's lines must sit together in that index; if the record reached after the seek
        ' has another number, no rows are added.
        Do While sx_GetString("C_CAMPANHA") = mCampaign And sx_Eof = 0

            ' The leading tab leaves the first grid column blank, and eight tab-ended fields
            ' follow.
            mLine = vbTab
            mLine &= sx_GetString("C_SEL") & vbTab
            mLine &= sx_GetString("C_CLIENT") & vbTab
            mLine &= sx_GetString("C_NAME") & vbTab
            mLine &= sx_GetString("C_TIPO") & vbTab
            mLine &= sx_GetString("C_GRUPO") & vbTab
            mLine &= sx_GetString("C_REGIAO") & vbTab
            mLine &= sx_GetString("C_CONTACT") & vbTab
            mLine &= sx_GetString("C_VEND") & vbTab

            Me.Grid1.AddItem(mLine)
            sx_Skip(1)

            Counter = Counter + 1
        Loop

        sx_Close()
        Me.Grid1.Refresh()
        Me.Grid1.Focus()

    End Function

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(Dranovik1.fPCFCAM, "SHARE")

        ' Setting PCFCAM1 before going to the stored record number makes the one-step skip follow
        ' that index rather than physical record order.
        sx_SetOrder(sx_TagArea("PCFCAM1"))
        sx_Go(Dranovik1.mPointerP2)
        sx_Skip(-1)
        ' At the start of the file the pointer is left unchanged, so the same campaign stays on
        ' screen.
        If sx_Bof Then
            sx_Close()
            MsgBox("Início do Ficheiro", vbInformation)
            Exit Sub
        End If
        ' The new record number goes into the shared pointer, because xLoadCampanha positions by
        ' record number.
        Dranovik1.mPointerP2 = sx_RecNo
        sx_Close()
        Me.xLoadCampanha()
        Me.xLoadItems()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(Dranovik1.fPCFCAM, "SHARE")

        sx_SetOrder(sx_TagArea("PCFCAM1"))
        sx_Go(Dranovik1.mPointerP2)
        sx_Skip(1)
        If sx_Eof Then
            sx_Close()
            MsgBox("Fim do Ficheiro", vbInformation)
            Exit Sub
        End If
        Dranovik1.mPointerP2 = sx_RecNo
        sx_Close()
        Me.xLoadCampanha()
        Me.xLoadItems()
    End Sub

    Private Sub btnPrintOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintOne.Click
        MsgBox("Imprime detalhes desta Campanha ainda não está implementado")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Closing the form leaves Dranovik1.mPointerP2 at the last campaign shown.
        Me.Dispose()
    End Sub
End Class
