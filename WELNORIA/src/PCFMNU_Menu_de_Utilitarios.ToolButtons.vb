' Click handlers for a utilities menu form. Most open another form modally, while btnDOP_Click
' copies data from a temporary DOP table into the product table and then opens a report. The sx_
' calls act on whichever table area is currently selected, so the order of the sx_Select calls
' decides which table each read, write and skip touches. btnPdfToExcel_Click converts a fixed PDF
' into an Excel workbook with Spire.Pdf and opens the result.
Option Strict Off
Option Explicit On
Imports Apollo.ApolloAPI
Imports PureComponents.EntrySet
Imports System.IO
Partial Public Class PCFMNU_Menu_de_Utilitarios
    Inherits System.Windows.Forms.Form

    Private Sub btnDOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim vRec, vRec2 As Integer
        Dim vRef, vName As String
        Dim vPerigo, vNorma As String
        Dim vOrg, vAddr, vCpl As String

        vRec = 0
        vRec2 = 0

        ' Keeps the product table's handle so the loop below can switch back to it with sx_Select
        ' after the DOP table becomes current.
        Dim hFormox As Object = DranovikX.XUSE(Dranovik1.fPCFPRO, "EXCLUSIVE") 'open a file as an X file

        ' The PCFPRO3 order set here is also the order sx_Seek uses later. Every P_SPEC is blanked
        ' first, so a product with no DOP match is left with an empty spec rather than an old one.
        sx_SetOrder(sx_TagArea("PCFPRO3")) 'referência
        sx_GoTop()
        Do While sx_Eof = 0
            sx_PutString("P_SPEC", Space(156))
            sx_Skip(1) 'get next record
        Loop

        ' Opening DOP makes it the current area, so the STATUS reset below and the read loop run
        ' on DOP rows.
        Dim hFox3 As Object = sx_Use(Dranovik1.mTempFolder & "DOP", "DOP", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        sx_GoTop()
        Do While sx_Eof() = 0
            sx_PutString("STATUS", Space(1))
            sx_Skip(1) 'get next record
        Loop

        sx_GoTop()
        Do While sx_Eof() = 0
            ' Only the first 7 characters of REFFORN form the seek key, so "ABC1234-X" seeks
            ' "ABC1234".
            vRef = Mid(sx_GetString("REFFORN"), 1, 7)
            vName = sx_GetString("NOME")
            vPerigo = sx_GetString("DOP")
            sx_GetString("PERIGO")
            vOrg = sx_GetString("ORGANISMO")
            vNorma = sx_GetString("NORMA")
            vAddr = sx_GetString("ADDR")
            vCpl = sx_GetString("USO")

            Dim vReact As Object = sx_GetString("REACT_FOGO")
            Dim vProd_Name As Object = sx_GetString("DOP_NAME")
            Dim vYear As Object = sx_GetString("DOP_YEAR")

            ' Switches to the product table so the seek and the writes below land on the matching
            ' product.
            sx_Select(hFormox)

            sx_Seek(vRef)
            ' A result of -1 marks a match, the value of True in Visual Basic.
            If sx_Found() = -1 Then
                sx_PutString("P_NAME2", vPerigo) 'Place the new value
                sx_PutString("P_NAME3", vReact) 'Place the new value - reaction to fire
                sx_PutString("P_NAME4", vNorma) 'Place the new value
                sx_PutString("P_NAME5", vProd_Name) 'Place the new value
                sx_PutString("P_SPEC", vCpl) 'Place the new value
                sx_PutString("P_COMP", vOrg) 'Place the new value
                sx_PutString("P_DOP_YEAR", vYear) 'Place the new value
                ' Switches back to DOP so STATUS is written on the source row just read.
                sx_Select(hFox3)
                sx_PutString("STATUS", "UPDATED")
                vRec += 1
            Else
                sx_Select(hFox3)
                sx_PutString("STATUS", "NO MATCH")
                vRec2 += 1
            End If

            ' Reselecting DOP makes the skip advance the DOP table, which controls the loop.
            sx_Select(hFox3)
            sx_Skip(1)
        Loop

        ' Both tables are closed before the report dialog opens.
        sx_CloseAll()

        MsgBox("Actualizados: " + vRec.ToString + " Sem correspondência " + vRec2.ToString)

        Dranovik1.mReport = Dranovik1.mPath8 + "CPR_Report.rpt"
        Dranovik1.mRepName = "Relatório CPR"
        Dranovik1.mSubRep = ""
        Dranovik1.mPrtFilter = ""
        Dranovik1.mChangeSeq = False
        Dranovik1.mSelectedSort = ""

        ' Stops before the print dialog opens when the report file is absent.
        If System.IO.File.Exists(Dranovik1.mReport) = False Then
            MsgBox("O mapa " & Dranovik1.mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' CRPrint takes its settings only from the Dranovik1 fields set above.
        Dim objPrint As New CRPrint
        objPrint = New CRPrint
        objPrint.ShowDialog()

    End Sub

    Private Sub btnLockMonth_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Dim objBlk As PCFBLK_Fecho_do_Mes

        objBlk = New PCFBLK_Fecho_do_Mes
        objBlk.ShowDialog()

    End Sub

    Private Sub btnPdfToExcel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPdfToExcel.Click

        Dim vMsg As Object

        vMsg = MsgBox("Opção em teste de viabilidade - vai dar erro!", MsgBoxStyle.YesNo)

        ' The conversion runs only when the user answers Yes.
        If vMsg = vbYes Then

            Dim doc As New Spire.Pdf.PdfDocument()

            'Load from PDF file
            doc.LoadFromFile("C:\L2000Temp\Pcf258.pdf", Spire.Pdf.FileFormat.PDF)

            'Save to Excel file
            doc.SaveToFile("C:\L2000Temp\Pcf258.xlsx", Spire.Pdf.FileFormat.XLSX)

            'open the file
            System.Diagnostics.Process.Start("C:\L2000Temp\Pcf258.xlsx")

        End If
    End Sub

    Private Sub btnPesos_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Dim objPesos As PCFWGT_Atualiza_Pesos

        objPesos = New PCFWGT_Atualiza_Pesos
        objPesos.ShowDialog()

    End Sub

    Private Sub btnConverte_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Dim objConv As PCFIMP_Excel

        objConv = New PCFIMP_Excel
        objConv.ShowDialog()

    End Sub

    Private Sub btnSAFT4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSAFT4.Click
        ' xSetSaftVersion runs before the form is created, so whatever it sets is already in place
        ' when the form loads.
        xSetSaftVersion()

        Dim objSAFT4 As PCFN01_Main_Ver4
        objSAFT4 = New PCFN01_Main_Ver4
        objSAFT4.ShowDialog()

    End Sub

End Class
