' On load, the form hides its progress indicators and picks the export target and document type
' from the trimmed mContrib value. It then fills the date range with the whole previous calendar
' month and builds Grid1 and Grid3. The second context menu item is disabled if Grid1 ends up with
' no rows.
Imports System.Security.Cryptography.X509Certificates
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win.UltraWinEditors
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic

Partial Public Class PCFXPC_Transferencia_Contabilidade
    Inherits System.Windows.Forms.Form

    Friend WithEvents sELNELOR As System.Windows.Forms.RadioButton

    Private Sub PCFXPC_Transferencia_Contabilidade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lExtract.Visible = False
        UltraProgressBar1.Visible = False

        ' For this value, ELNELOR and invoices are preselected, PHC is unchecked, and ELNELOR
        ' stays selectable.
        If Trim(Lasernet1.mContrib) = "500782482" Then
            sPHC.Checked = False
            sELNELOR.Enabled = True
            sELNELOR.Checked = True
            sFacturas.Checked = True
            mMapName = "Exportação da Facturação para a Contabilidade da ELNELOR"
        Else
            ' This company exports only to PHC: the ELNELOR target, clients and invoices are
            ' disabled and receipts are hidden, so the user cannot change the selection.
            If Trim(Lasernet1.mContrib) = "500344647" Then
                sPHC.Checked = True
                sELNELOR.Enabled = False
                sPHC.Checked = True
                sClientes.Enabled = False
                sCobrancas.Visible = False
                sFacturas.Enabled = False
                mMapName = "Exportação da Facturação para a Contabilidade da PHC"

            Else
                ' Any other company defaults to invoices for ELNELOR.
                sELNELOR.Checked = True
                sFacturas.Checked = True
            End If
        End If


        ' In January, Today.Month - 1 is 0, so the previous month wraps to 12.
        Dim month As Object = IIf(Today.Month - 1 = 0, 12, Today.Month - 1)
        ' The year only goes back when month is 12, which happens only when the current month is
        ' January.
        Dim year As Object = IIf(month = 12, Today.Year - 1, Today.Year)
        Dim date1 As Object = DateSerial(CInt(year), CInt(month), 1)
        Dim last As Object = DateTime.DaysInMonth(date1.year, date1.month)
        ' For a 30-day month, last is 30, so date2 is date1 plus 29 days, the month's final day.
        Dim date2 As Object = DateAdd(DateInterval.Day, last - 1, date1)

        sDateFrom.Text = date1
        sDateTo.Text = date2

        xDefineGrid1_Base()

        xGrid3Style()
        xLoadGrid3()

        If Grid1.Rows.Count = 0 Then
            ' Item(1) is the second menu entry.
            ContextMenuStrip1.Items.Item(1).Enabled = False
        End If

        Label2.Visible = False

    End Sub


    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing closes the form at once, with no confirmation.
        Me.Dispose()
    End Sub


End Class
