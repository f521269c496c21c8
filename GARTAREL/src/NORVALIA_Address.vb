' Shows the address of a client or supplier record in an editable text box and lets the user copy
' it to the clipboard or print it as a label. On load, the form reads the record that
' Lasernet1.mPointerP2 points to, from either the client or the supplier table, and fills the box.
' Each print button first rebuilds a one-record temporary DBF called T0000LB2 in the temp folder,
' holding recipient and sender fields. It then prints a Crystal report whose tables starting with
' T are pointed at that folder. The CTT button builds the same file and then opens CRPrint.
Imports Apollo
Imports Apollo.ApolloAPI
Imports Infragistics.Win
Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource

Imports Microsoft.VisualBasic
Imports Microsoft.office.interop
Imports Microsoft.office.interop.outlook
Imports Microsoft.office.interop.word
Imports C1.C1Excel


Public Class NORVALIA_Address

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Address parts of the loaded record, kept after Load so xCriaTempFile can fill the label
    ''' fields from them.
    ''' </summary>
    Dim zCliCode, zAddr1, zAddr2, zCity, zPostal, zPtlNm, zCountry As String
    ''' <summary>
    ''' Base path of the temporary label table, without extension; set by each print button before
    ''' xCriaTempFile runs.
    ''' </summary>
    Dim w_file As String

    Private Sub NORVALIA_Address_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim mPrinterN, mX As Object
        Dim mPrinterON As Object

        mPrinterON = False
        mPrinterN = ""
        ' The print buttons stay visible only if some installed printer name contains PB50,
        ' compared case-insensitively.
        For mX = 0 To PrinterSettings.InstalledPrinters.Count - 1 Step 1
            mPrinterN = PrinterSettings.InstalledPrinters.Item(mX)
            If InStr(UCase(mPrinterN), "PB50", CompareMethod.Text) > 0 Then
                mPrinterON = True
                Exit For
            End If
        Next

        If mPrinterON = False Then
            btnPrintSmall.Visible = False
            btnPrintLarge.Visible = False
        End If

        ' mCallFrom "C" reads the client table and any other value reads the supplier table; both
        ' are positioned at record mPointerP2 and read the same nine fields under a C_ or F_
        ' prefix.
        If Lasernet1.mCallFrom = "C" Then
            XUSE(Lasernet1.fNORVALIA, "SHARE")
            sx_Go(Lasernet1.mPointerP2)
            zCliCode = sx_GetString("C_CLIENT")
            zCliName = sx_GetString("C_NAME")
            zContact = sx_GetString("C_CONTACT")
            zAddr1 = sx_GetString("C_ADDR_1")
            zAddr2 = sx_GetString("C_ADDR_2")
            zCity = sx_GetString("C_CITY")
            zPostal = sx_GetString("C_POSTAL")
            zPtlNm = sx_GetString("C_PTL_NM")
            zCountry = sx_GetString("C_COUNTRY")
        Else
            XUSE(Lasernet1.fPCFFOR, "SHARE")
            sx_Go(Lasernet1.mPointerP2)
            zCliCode = sx_GetString("F_SUPPLIER")
            zCliName = sx_GetString("F_NAME")
            zContact = sx_GetString("F_CONTACT")
            zAddr1 = sx_GetString("F_ADDR_1")
            zAddr2 = sx_GetString("F_ADDR_2")
            zCity = sx_GetString("F_CITY")
            zPostal = sx_GetString("F_POSTAL")
            zPtlNm = sx_GetString("F_PTL_NM")
            zCountry = sx_GetString("F_COUNTRY")
        End If
        sx_Close()

        ' Builds a multi-line address, skipping blank parts. Example: name "Name", blank contact,
        ' address "Rua 1", blank city, postal "1000-001" and postal name "Lisboa" give three
        ' lines: Name, Rua 1, 1000-001 Lisboa.
        zAddr = Trim(zCliName)
        If Trim(zContact) <> "" Then
            zAddr = zAddr & vbCrLf & Trim(zContact)
        End If

        If Trim(zAddr1) <> "" Then
            zAddr = zAddr & vbCrLf & Trim(zAddr1)
        End If

        If Trim(zAddr2) <> "" Then
            zAddr = zAddr & vbCrLf & Trim(zAddr2)
        End If

        If Trim(zCity) <> "" Then
            zAddr = zAddr & vbCrLf & Trim(zCity)
        End If

        ' The postal name is only shown when a postal code is present.
        If Trim(zPostal) <> "" Then
            zAddr = zAddr & vbCrLf & Trim(zPostal) & " " & Trim(zPtlNm)
        End If

        If Trim(zCountry) <> "" Then
            zAddr = zAddr & vbCrLf & Trim(zCountry)
        End If

        sCliAddress.Text = zAddr
        ' The number of copies defaults to one.
        sCopias.Text = 1
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click

        btnCopy.Enabled = False
        ' With no selection, the whole address is selected and copied; either way the form then
        ' closes.
        If sCliAddress.SelectedText <> "" Then
            Clipboard.SetDataObject(sCliAddress.SelectedText)
        Else
            sCliAddress.SelectAll()
            Clipboard.SetDataObject(sCliAddress.SelectedText)
        End If

        Me.Dispose()


    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Dispose()

    End Sub

    Private Sub NORVALIA_Address_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape closes the form in the same way as Cancel.
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    Private Sub btnPrintLarge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintLarge.Click

        ' Both label sizes share the same temp file; only the report chosen in xPrintLabel
        ' differs.
        w_file = Lasernet1.mTempFolder & "T0000LB2"
        Call xCriaTempFile(w_file)
        Call xPrintLabel("Large")

    End Sub

    Private Sub btnPrintSmall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintSmall.Click

        w_file = Lasernet1.mTempFolder & "T0000LB2"
        Call xCriaTempFile(w_file)
        Call xPrintLabel("Small")

    End Sub
    '*
    '* cria o ficheiro temporário Temp para impressao
    '*
    Function xCriaTempFile(ByRef w_file As String)

        Dim w_addr1, w_addr2, w_postal, w_local, x_sigla As Object
        Dim w_sort1 As Object

        ' The old table and index are removed first so sx_CreateNew starts from an empty file;
        ' File.Delete does not fail when the file is absent.
        System.IO.File.Delete(w_file & ".DBF")
        System.IO.File.Delete(w_file & ".CDX")

        Dim mTempDBF As Object

        ' Field widths bound what the label can hold; the postal fields take eight characters,
        ' enough for the 1000 001 form written below.
        mTempDBF = sx_CreateNew(w_file & ".DBF", "Tmp", Lasernet1.SDEFOX, 10)
        sx_CreateField("SIGLA", "C", 35, 0)
        sx_CreateField("ADDRESS", "C", 254, 0)
        sx_CreateField("TO_NOME", "C", 35, 0)
        sx_CreateField("TO_MORADA", "C", 70, 0)
        sx_CreateField("TO_POSTAL", "C", 8, 0)
        sx_CreateField("TO_LOCAL", "C", 35, 0)
        sx_CreateField("DE_NOME", "C", 35, 0)
        sx_CreateField("DE_MORADA", "C", 70, 0)
        sx_CreateField("DE_POSTAL", "C", 8, 0)
        sx_CreateField("DE_LOCAL", "C", 35, 0)
        sx_CreateExec()
        sx_Close()
        ' pode criar o ficheiro
        XUSE(Lasernet1.fPCFCNF, "SHARE")
        sx_GoTop()
        w_addr1 = Trim(sx_GetString("R_ADDR_1")) & "    " & Trim(sx_GetString("R_ADDR_2"))
        sx_Close()

        XUSE(Lasernet1.fPCFCNF2, "SHARE")
        sx_GoTop()
        w_postal = Trim(sx_GetString("R_POSTAL"))
        w_local = Trim(sx_GetString("R_CITY"))
        sx_Close()

        ' Opened exclusively to add the single label record.
        Call sx_Use(w_file, "Temp", Lasernet1.OPEN_EXCLUSIVE, Lasernet1.SDEFOX)
        sx_AppendBlank()
        x_sigla = Lasernet1.mSigla

        ' For these two mContrib values the SIGLA field gets fixed text instead of mSigla; DE_NOME
        ' still uses mSigla.
        If Trim(Lasernet1.mContrib) = "502884347" Then x_sigla = "Distribuidora Alfa"
        If Trim(Lasernet1.mContrib) = "500782482" Then x_sigla = "Comercial Beta"

        sx_PutString("SIGLA", x_sigla)
        sx_PutString("ADDRESS", sCliAddress.Text)
        sx_PutString("TO_NOME", zCliName)
        sx_PutString("TO_MORADA", Trim(zAddr1) & "     " & Trim(zAddr2) & "    " & Trim(zCity))
        ' Takes characters 1-4 and 6-8, so "1000-001" becomes "1000 001"; a code in any other
        ' layout is cut at the same positions.
        sx_PutString("TO_POSTAL", Mid(zPostal, 1, 4) & " " & Mid(zPostal, 6, 3))
        ' The country is added to the locality only when it is not Portugal, compared after
        ' upper-casing and trimming.
        If Trim(zCountry.ToUpper) = "PORTUGAL" Then
            sx_PutString("TO_LOCAL", Trim(zPtlNm))
        Else
            sx_PutString("TO_LOCAL", Trim(zPtlNm) & " " & Trim(zCountry))
        End If

        sx_PutString("DE_NOME", Lasernet1.mSigla)
        sx_PutString("DE_MORADA", w_addr1)
        sx_PutString("DE_POSTAL", Mid(w_postal, 1, 4) & " " & Mid(w_postal, 6, 3))
        sx_PutString("DE_LOCAL", w_local)

        ' Committed and closed so the report can open the file.
        sx_Commit()
        sx_Close()

    End Function

    '*
    '* imprime as etiquetas seleccionadas
    '*
    Function xPrintLabel(mLabelType)
        ' declaracoes
        Dim mPrinterN, mPrinterON As Object
        ' variaveis Crystal
        Dim mCopies, mFromPage, mToPage As Integer
        Dim mX As Integer, ix, iModo As Object
        Dim mTabNr, mTabN, mTabS As Object
        Dim crReportDocument As New ReportDocument
        Const MAX_LABEL_ROWS = 99

        Try
            ' Any value other than "Small" selects the large report.
            If mLabelType = "Small" Then
                Lasernet1.mReport = Lasernet1.mPath8 & "CR_PCFLBL_Small.rpt"
            Else
                Lasernet1.mReport = Lasernet1.mPath8 & "CR_PCFLBL_Large.rpt"
            End If

            If Not System.IO.File.Exists(Lasernet1.mReport) Then
                MsgBox("O mapa " & Lasernet1.mReport & " não existe", MsgBoxStyle.Critical)
                Exit Function
            End If
            ' The buttons are disabled while printing and re-enabled after the Try block, so they
            ' come back after an error too.
            btnCancel.Enabled = False
            btnCopy.Enabled = False
            btnPrintSmall.Enabled = False
            btnPrintLarge.Enabled = False

            crReportDocument.Load(Lasernet1.mReport)
            mPrinterN = ""
            ' Uses the first printer whose name contains PB50, the same test as in Load.
            For mX = 0 To PrinterSettings.InstalledPrinters.Count - 1 Step 1
                If InStr(UCase(PrinterSettings.InstalledPrinters.Item(mX)), "PB50", CompareMethod.Text) > 0 Then
                    mPrinterN = PrinterSettings.InstalledPrinters.Item(mX)
                    Exit For
                End If
            Next
            crReportDocument.PrintOptions.PrinterName = mPrinterN
            mTabNr = MAX_LABEL_ROWS : mTabS = 0
            Dim xSection As CrystalDecisions.CrystalReports.Engine.Section
            ' Repoints each report table: Tabela1 to the logo image, names starting with T to the
            ' temp folder where T0000LB2 was written, and all others to mPath1. mTabNr and mTabS
            ' record the last index of each kind.
            For mX = 0 To crReportDocument.Database.Tables.Count - 1 Step 1
                mTabN = crReportDocument.Database.Tables(mX).Name
                If mTabN = "Tabela1" Then
                    crReportDocument.Database.Tables(mX).Location = Lasernet1.mPath1 & "Logo.jpg"
                Else
                    If Mid(mTabN, 1, 1) = "T" Then
                        crReportDocument.Database.Tables(mX).Location = Lasernet1.mTempFolder & mTabN & ".dbf"
                        mTabNr = mX
                    Else
                        crReportDocument.Database.Tables(mX).Location = Lasernet1.mPath1 & mTabN & ".dbf"
                        mTabS = mX
                    End If
                End If
            Next
            If mTabNr = 99 Then
                mTabNr = mTabS
            End If
            crReportDocument.RecordSelectionFormula = ""

            ' The text is converted implicitly; a non-numeric value throws and is shown by the
            ' Catch.
            mCopies = sCopias.Text

            mFromPage = 0
            mToPage = 1
            crReportDocument.PrintToPrinter(mCopies, True, mFromPage, mToPage)
            MsgBox("Imprimiu " & Trim(sCopias.Text) & " etiquetas", MsgBoxStyle.Information)
        Catch exc As Exception
            MessageBox.Show(exc.ToString)
        Finally
            ' The report document is closed and disposed whether printing worked or not.
            crReportDocument.Close()
            crReportDocument.Dispose()
        End Try
        btnCancel.Enabled = True
        btnCopy.Enabled = True
        btnPrintSmall.Enabled = True
        btnPrintLarge.Enabled = True


    End Function

    Private Sub btnCTT_Click(sender As Object, e As EventArgs) Handles btnCTT.Click
        ' The temp file is rebuilt before the report file is checked, so it exists even if the
        ' report is missing.
        w_file = Lasernet1.mTempFolder & "T0000LB2"
        Call xCriaTempFile(w_file)
        Cursor = Cursors.Default

        ' These shared settings are set before CRPrint opens; the form closes after the CRPrint
        ' dialog returns.
        Lasernet1.mReport = Lasernet1.mPath8 & "CR_Registo_CTT.rpt"
        Lasernet1.mSubRep = ""
        Lasernet1.mPrtFilter = ""
        Lasernet1.mChangeSeq = False
        Lasernet1.mSelectedSort = ""
        Lasernet1.mRepName = "Registo CTT"

        Cursor = Cursors.Default

        If Not System.IO.File.Exists(Lasernet1.mReport) Then
            MsgBox("O mapa " & Lasernet1.mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim f0 As New CRPrint
        Dim f1 As New CRPrint
        f1.ShowDialog()
        f1.Dispose()
        f0.Dispose()
        Me.Dispose()
    End Sub

End Class
