' Deletes log records dated before the date in sDate, which defaults to today. Cleaning opens the
' table exclusively, packs it, rebuilds the date-plus-time index, reopens it, deletes records in
' index order until the cutoff, packs again and reports how many were removed.
Imports Apollo.ApolloAPI

Public Class PCFLOG_Limpa

    '----------------------------------------------------------
    Private Sub PCFLOG_Limpa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sDate.Text = Today
    End Sub
    '----------------------------------------------------------
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
    '----------------------------------------------------------
    Private Sub btnClean_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClean.Click
        ' Exclusive access is needed here because packing and rebuilding the index rewrite the
        ' table.
        DranovikX.XUSE(Dranovik1.fPCFLOG, "EXCLUSIVE")
        sx_Pack()
        sx_IndexTag("PCFLOG", "PCFLOG1", "DTOS(H_DATE)+H_TIME", 0, 0, "")
        sx_Close()

        Dim sFDate As String
        Dim nCont As Double
        sFDate = DTOS(sDate.Text)
        nCont = 0
        DranovikX.XUSE(Dranovik1.fPCFLOG, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFLOG1"))
        sx_GoTop()
        ' Because the records are in date order, the loop stops at the first record dated on or
        ' after the cutoff.
        Do While (DTOS(xx_GetDateString("H_DATE")) < sFDate) And sx_Eof() = 0
            sx_Delete()
            sx_Skip(1)
            nCont = nCont + 1
        Loop
        ' Packing physically removes the records marked for deletion, so the count shown matches
        ' what left the table.
        sx_Pack()
        sx_Close()
        MsgBox(nCont.ToString & " registos eliminados", MsgBoxStyle.Information)
        Me.Dispose()
    End Sub
End Class
