' Handles two buttons: one loads report settings into the shared Lasernet1 fields and opens a
' CRPrint dialog, and the other copies mLocalPointer into Lasernet1 and opens PCFPRO_Encomendas
' modally.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Partial Public Class PCFPRO_Capacidades
    Inherits System.Windows.Forms.Form

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The report path is mPath8 joined to the file name, and the blank subreport, filter and
        ' sort fields clear whatever an earlier request set.
        Lasernet1.mReport = Lasernet1.mPath8 & "CR_PCFCAP1.rpt"
        Lasernet1.mSubRep = ""
        Lasernet1.mSubRep2 = ""
        Lasernet1.mPrtFilter = ""
        Lasernet1.mSubFilter = ""
        Lasernet1.mChangeSeq = False
        Lasernet1.mSelectedSort = ""
        Lasernet1.mRepName = "Mapa de Capacidades"

        ' A missing report file ends the handler before any dialog is created.
        If System.IO.File.Exists(Lasernet1.mReport) = False Then
            MsgBox("O mapa " & Lasernet1.mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim CrPrintForm As New CRPrint

        Dim CrPrintForm2 As New CRPrint

        CrPrintForm2.ShowDialog()
        CrPrintForm2.Dispose()
        CrPrintForm.Dispose()


    End Sub

    Private Sub btnOrders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrders.Click
        ' mPointerP2 is set before the form is created and shown.
        Lasernet1.mPointerP2 = mLocalPointer
        Dim nProd As New PCFPRO_Encomendas
        nProd.ShowDialog()
    End Sub

End Class
