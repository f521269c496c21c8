' Prepares the document form when it opens: it builds the in-memory line table, fills each lookup
' combo from a table opened in shared mode, sets up currency and exchange-rate entry, then loads
' document and client data and enables or hides controls by document type and permission. Each
' combo follows the same sequence: xUse, an optional filter, order or seek, a read loop with
' sx_Skip until end of file, then sx_Close before the next table is opened. The toolbar handler
' can close the document before disposing the form, and the currency handler shows the rate field
' only for non-euro entries.
Imports Apollo.ApolloAPI

Partial Public Class PCF112
    Inherits System.Windows.Forms.Form

    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sMethod As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sClass As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sDept As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sMoeda As AxPOWERCOMBOLib.AxPowerCombo

    Private Sub PCF112_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call xSetTooltips()

        Dim xCol

        ' "Linha" is the primary key, so adding a second row with the same line number raises a
        ' constraint error.
        xCol = xTable2.Columns.Add("Linha")
        Dim pk(0) As DataColumn
        pk(0) = xCol
        xTable2.PrimaryKey = pk

        xTable2.Columns.Add("Produto")
        xTable2.Columns.Add("Nome")
        xTable2.Columns.Add("Quant")
        xTable2.Columns.Add("Valor")


        xUse(fPCFMET, "SHARE")
        '
        sMethod.AllHeaderCaptions = "Cod;Método"
        sMethod.MaxVisible = sx_RecCount()
        sx_GoTop()
        ' xlin is the combo row index and rises in step with AddRow, so ItemText always writes
        ' into the row just added.
        Dim xlin As Object = 0
        Do Until sx_Eof()
            sMethod.AddRow()
            sMethod.ItemText(xlin, 0) = sx_GetString("C_CODE")
            sMethod.ItemText(xlin, 1) = sx_GetString("C_NAME")
            xlin += 1
            sx_Skip(1)
        Loop
        sx_Close()

        sMoeda.AllHeaderCaptions = "Moeda"
        sMoeda.MaxVisible = 2

        Dim xMoedaCod(2) As String
        xMoedaCod(0) = "EUR"
        xMoedaCod(1) = "USD"

        ' Only indices 0 and 1 are read. The loop stops once xl reaches 2, so the combo gets
        ' exactly EUR and USD.
        Dim xl As Integer = 0
        Do
            sMoeda.AddRow()
            sMoeda.ItemText(xl, 0) = xMoedaCod(xl)
            xl += 1
        Loop Until xl > 1

        ' EUR is the default currency, which matches the exchange-rate field being hidden just
        ' below.
        sMoeda.EditText = xMoedaCod(0)

        sCambio.Visible = False
        lblCambio.Visible = False

        xUse(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        Dim xrecvend As Object = sx_RecCount()
        sVend.MaxVisible = xrecvend
        sx_GoTop()
        xlin = 0
        Do Until sx_Eof()
            sVend.AddRow()
            sVend.ItemText(xlin, 0) = sx_GetString("A_CODE")
            sVend.ItemText(xlin, 1) = sx_GetString("A_NAME")
            xlin += 1
            sx_Skip(1)
        Loop
        sx_Close()
        '
        xUse(fPCFXPP, "SHARE")
        sx_SetFilter("C_GRUPO = 'C'")
        sx_GoTop()
        sClass.AllHeaderCaptions = "Cod;Classe"

        Dim xrecclass As Object = sx_RecCount()
        sClass.MaxVisible = xrecclass
        '
        sx_GoTop()
        xlin = 0
        Do Until sx_Eof()
            sClass.AddRow()
            sClass.ItemText(xlin, 0) = sx_GetString("C_CLASSE")
            sClass.ItemText(xlin, 1) = sx_GetString("C_DESCR")
            xlin += 1
            sx_Skip(1)
        Loop
        sx_Close()
        '
        xUse(fPCFDPT, "SHARE")
        sx_GoTop()
        sDept.AllHeaderCaptions = "Cod;Departamento"
        sDept.MaxVisible = sx_RecCount()
        sx_GoTop()
        xlin = 0
        Do Until sx_Eof()
            sDept.AddRow()
            sDept.ItemText(xlin, 0) = sx_GetString("A_CODE")
            sDept.ItemText(xlin, 1) = sx_GetString("A_NAME")
            xlin += 1
            sx_Skip(1)
        Loop
        sx_Close()
        '
        xUse(fPCFTAB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        sMotivo.AllHeaderCaptions = "Cod;Motivo"
        xlin = 0
        ' The loop stops at the first record whose T_TABELA is not "M", or at end of file. It
        ' reads only the "M" block that the seek lands on under order PCFTAB1.
        sx_Seek("M")
        Do While sx_GetString("T_TABELA") = "M" And sx_Eof() = 0
            sMotivo.AddRow()
            sMotivo.ItemText(xlin, 0) = sx_GetString("T_CODE")
            sMotivo.ItemText(xlin, 1) = sx_GetString("T_DESCR")
            xlin += 1
            sx_Skip(1)
        Loop
        sx_Close()
        ' The row count is known only after the loop, so MaxVisible is set here rather than from
        ' sx_RecCount.
        sMotivo.MaxVisible = xlin
        '
        xUse(fPCFOPE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        sPedidoPor.AllHeaderCaptions = "Cod;Operador"
        xlin = 0
        sx_GoTop()
        Do Until sx_Eof()
            sPedidoPor.AddRow()
            sPedidoPor.ItemText(xlin, 0) = sx_GetString("O_OPER")
            sPedidoPor.ItemText(xlin, 1) = sx_GetString("O_NAME")
            xlin += 1
            sx_Skip(1)
        Loop
        sx_Close()
        sPedidoPor.MaxVisible = xlin
        '

        sCambio.NumberDetectRegionalOptions = False
        sCambio.NumberDigitGroupingSymbol = "~"
        sCambio.NumberDecimalSymbol = mDecSym
        ' This overwrites the "~" assigned two lines above, so mDecSep is the grouping symbol that
        ' takes effect.
        sCambio.NumberDigitGroupingSymbol = mDecSep
        sCambio.NumberOfDecimalDigits = 5  ', Número de casas decimais

        xLoadDocumentData()
        xLoadClientData()

        xDefineDocName(mType)

        ' The header is built after the load and naming calls above, from mDocName, mCliCode,
        ' mCliName and mNumber.
        NicePanel2.HeaderText = mDocName & " " & Trim(mCliCode) & "-" & Trim(mCliName) & " (" & mNumber & ")"

        ' The name is editable only when mType is "$".
        If mType <> "$" Then
            sName.Enabled = False
        End If

        sPlafond.Enabled = False
        sPlafInt.Enabled = False
        sDate.Enabled = False

        If mAutorizaRentabilidades <> "S" Then
            Chart1.Visible = False
        End If

        cbContasReceber.Checked = False
        ' The accounts-receivable option is hidden for document types F, C and D.
        If mDocTp = "F" Or mDocTp = "C" Or mDocTp = "D" Then
            cbContasReceber.Visible = False
        End If

        Me.Cursor = Cursors.Default
        If mSmallScreen Then Me.WindowState = FormWindowState.Maximized

    End Sub

    Private Sub Toolbar1_ToolClick(sender As Object, e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs)
        If e.Tool.Key = "Retorna" Then

            ' InStr returns a position above 0 when mType is F, C or D. It also does so for a
            ' substring such as "FC", and for an empty mType, where InStr returns 1.
            If InStr("FCD", mType) > 0 And mStatus = "A" Then
                If MsgBox("Fecha o Documento " & mDocName & "?", MsgBoxStyle.YesNo, "Lança em C/C") = MsgBoxResult.Yes Then
                    xFecha(mNumber)
                End If
            End If

            ' The form is disposed whether the user answered Yes or No.
            Me.Dispose()

        Else
            ' Every other tool key goes to the shared handler together with this form.
            xToolBar1Click(Nothing, e.Tool.Key, Nothing, Me)
        End If
    End Sub

    Private Sub sMoeda_ValueChanged(sender As Object, e As EventArgs)
        If sMoeda.Text = "EUR" Then
            sCambio.Visible = False
            lblCambio.Visible = False
            ' Resetting the rate to 1 means a euro document carries a neutral rate while the field
            ' is hidden.
            sCambio.Text = 1
        Else
            sCambio.Visible = True
            lblCambio.Visible = True
        End If
    End Sub


End Class
