' Reserves a temporary document number, applies configured defaults and fills the lookup grids of
' the document entry form. Load first draws numbers from the counter record of fPCFCNF2 and
' repeats until fPCFFCT has no document with that number. It then reads defaults from fPCFCNF and
' fills one grid at a time from several other tables. Each table is opened with XUSE and closed
' with sx_Close before the next is opened, because the sx_ calls act on whichever table is
' currently open. Activated chooses which field gets focus from mDocTp.
Imports Apollo.ApolloAPI

Partial Public Class pcf110
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Activated runs each time the form regains focus, so focus returns to the name field for "$"
    ''' documents and to the reference field for every other type.
    ''' </summary>
    Private Sub pcf110_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If mDocTp = "$" Then
            Me.sName.Focus()
        Else
            Me.sRef.Focus()
        End If
    End Sub

    Private Sub pcf110_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call xSetTooltips()

        Dim x, mMax, mNewNum As Object
        Dim mOk As Boolean

        mOk = True
        If mEnvironment = "Desenvolvimento" Then
            Me.sDate.Text = Today()
        Else
            Me.sDate.Text = Today()
        End If
        ' mInvDt is read back from the text box, so the year check below works on the date as it
        ' is displayed.
        mInvDt = Me.sDate.Text

        ' Each pass consumes one counter value, and the loop ends only when the document table has
        ' no record with the new number.
        Do While mOk = True

            ' The year is compared as a string, so "2011" > "2010" is true; earlier dates show a
            ' message and leave Load before any number is reserved.
            If Mid(DTOS(mInvDt), 1, 4) > "2010" Then

                XUSE(fPCFCNF2, "RW")
                sx_GoTop()
                mMax = sx_GetString("R_TEMPNUM")

                'Se for vazio significa que ainda nao há nenhum numero temporario
                sx_Rlock(sx_RecNo())
                ' An empty counter is seeded with "ZZ000000" while the record is locked, so the
                ' first number produced is "ZZ000001".
                If Len(Trim(CStr(mMax))) = 0 Then
                    Call sx_PutString("R_TEMPNUM", "ZZ000000")
                    mMax = "ZZ000000"
                End If

                ' Characters 4 to 8 are the sequence and the first three are kept as the prefix.
                ' For example, "ZZ000041" gives x = 41; 100001 + 41 = 100042; Mid takes "00042",
                ' giving "ZZ000042". At 99999 the sum is 200000 and the suffix becomes "00000".
                x = CInt(Mid(CStr(mMax), 4, 5))
                mNewNum = Mid(CStr(mMax), 1, 3) & Mid(CStr(100001 + x), 2, 5)
                ' The counter is written back before the duplicate check below, so a number found
                ' already in use is still consumed and the next pass moves on to the one after it.
                Call sx_PutString("R_TEMPNUM", CStr(mNewNum))
                sx_Close()

                ' The document type sets the header name, and "P" also relabels the percentage
                ' field. An unknown code shows a message and disposes of the form.
                If mDocTp = "F" Then
                    mDocName = "Fatura TEMPORÁRIA"
                ElseIf mDocTp = "G" Then
                    mDocName = "Guia de Remessa TEMPORÁRIA"
                ElseIf mDocTp = "$" Then
                    mDocName = "Fatura TEMPORÁRIA"
                ElseIf mDocTp = "C" Then
                    mDocName = "Nota de Crédito TEMPORÁRIA"
                ElseIf mDocTp = "D" Then
                    mDocName = "Nota de Débito TEMPORÁRIA"
                ElseIf mDocTp = "P" Then
                    mDocName = "Fatura Proforma TEMPORÁRIA"
                    Me.Label20.Text = "% Proforma"
                ElseIf mDocTp = "T" Then
                    mDocName = "Guia de Transporte TEMPORÁRIA"
                Else
                    sx_Close()
                    MsgBox("Código de Documento Inválido:" & mDocTp, MsgBoxStyle.Critical, mSystemName)
                    MyBase.Dispose()
                End If
            Else
                MsgBox("Não pode adicionar documentos anteriores a 2011", MsgBoxStyle.Critical)
                Exit Sub
            End If

            sx_Close()

            'Passar os stocks por defeito  (dependente da seleccao do cliente)
            Call XUSE(fPCFCNF, "RW")
            sx_GoTop()
            mStkActualiza = sx_GetString("R_ACT_STK")
            ' Index 1 is the default. Index 0 is used when the configured R_ACT_STK type matches
            ' this document, and in that case mStockTp is set to "S".
            Me.sStocks.CheckedIndex = 1
            If mDocTp = "F" And mStkActualiza = "F" Then
                Me.sStocks.CheckedIndex = 0
                mStockTp = "S"
            End If
            If mDocTp = "G" And mStkActualiza = "G" Then
                Me.sStocks.CheckedIndex = 0
                mStockTp = "S"
            End If
            ' Credit notes follow mStockTp, which is not set in this method for "C" documents.
            If mDocTp = "C" And mStockTp = "S" Then Me.sStocks.CheckedIndex = 0
            ' 04/04/2018
            If mDocTp = "$" Then Me.sStocks.CheckedIndex = 0
            ' 04/04/2018

            If (mDocTp = "F" And mStockTp = "S") Or mDocTp = "G" Or mDocTp = "$" Or mDocTp = "T" Then
                ' The first two comments are copied for invoices that update stock and for "G",
                ' "$" and "T" documents. The third comment is always copied.
                Me.sComm1.Text = sx_GetString("R_COMM_1")
                Me.sComm2.Text = sx_GetString("R_COMM_2")
            End If
            Me.sComm3.Text = sx_GetString("R_COMM_3")
            'Pôr conforme figuraÊnciae 013 15/04/2019
            If mDocTp = "F" Or mDocTp = "G" Or mDocTp = "$" Or mDocTp = "T" Then
                Me.sTransp.Text = sx_GetString("R_TRANSP")
                Me.sLocCarga.Text = sx_GetString("R_CARG")
                Me.sLocDecarg.Text = sx_GetString("R_DCARG")
                ' For "F", "G", "$" and "T" documents, loading is dated today and unloading
                ' tomorrow, and both times start at the current time.
                Me.sCargDt.Text = Today()
                Me.sDecargDt.Text = DateAdd(DateInterval.Day, 1, Today())
                Me.sCargHr.Text = Now.ToLongTimeString
                Me.sDCargHr.Text = Now.ToLongTimeString
            End If

            ' The configuration table was opened "RW", so the work is committed before it is
            ' closed.
            Call sx_Commit()
            Call sx_Close()

            'Verificar se existe ALGUMA fatura com o mesmo número interno
            'Isto pode acontecer se o file das ordens estiver corrupto e apagado, caso em que
            'o novo número já existe, este ciclo iria caucionar a sua repetição

            XUSE(fPCFFCT, "SHARE")
            ' The document table is searched on index PCFFCT1. A nonzero sx_Eof means the seek
            ' found nothing, so the number is accepted. Otherwise mMsg is set and the loop draws
            ' another number.
            Call sx_SetOrder(sx_TagArea("PCFFCT1"))
            Call sx_Seek(mNewNum)
            If sx_Eof <> 0 Then
                mNumber = mNewNum
                Call sx_Close()
                mOk = False
            Else
                Call sx_Close()
                'Continua sem programar, desta vez porque já lá está
                mMsg = "Número de Documento já existe: " + mNewNum
            End If
        Loop

        ' "A" puts the form in add mode.
        mStatus = "A"       'Adiciona
        sNumber.Text = mNumber
        If mDocTp = "$" Then
            NicePanel2.HeaderText = mDocName & " (" & mNumber & ")"
        Else
            NicePanel2.HeaderText = mDocName & " para o Cliente " & Trim(mCliCode) & "-" & Trim(mCliName) & " (" & mNumber & ")"
        End If

        XUSE(fPCFMET, "SHARE")
        sMethod.AllHeaderCaptions = "Cod;Método"
        ' MaxVisible equals the record count, so every method row can be shown without scrolling.
        sMethod.MaxVisible = sx_RecCount()
        Call sx_GoTop()
        mLinha = 0
        Do While sx_Eof() = 0
            Call sMethod.AddRow()
            Call sMethod.set_ItemText(mLinha, 0, sx_GetString("C_CODE"))
            Call sMethod.set_ItemText(mLinha, 1, sx_GetString("C_NAME"))
            mLinha = mLinha + 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()

        'Carregar moeda (se recibo trabalhar com cambio)
        Me.sMoeda.AllHeaderCaptions = "Moeda"
        Me.sMoeda.MaxVisible = 2
        ' Only the first two slots are filled. EUR is the default currency and the exchange-rate
        ' field stays hidden.
        Dim Array(2) As String
        Array(0) = "EUR"
        Array(1) = "USD"
        For i As Integer = 0 To 1
            Call sMoeda.AddRow()
            Call sMoeda.set_ItemText(i, 0, Array(i))
        Next
        sMoeda.EditText = Array(0)
        Me.sCambio.Visible = False
        Me.lblCambio.Visible = False
        ' GroupBox2 is shown only for credit notes.
        If mDocTp = "C" Then
            GroupBox2.Visible = True
        Else
            GroupBox2.Visible = False
        End If

        'NEW FILE
        XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        mMax = sx_RecCount()
        sVend.MaxVisible = mMax
        Call sx_GoTop()
        mLinha = 0
        Do While sx_Eof() = 0
            Call sVend.AddRow()
            Call sVend.set_ItemText(mLinha, 0, sx_GetString("A_CODE"))
            Call sVend.set_ItemText(mLinha, 1, sx_GetString("A_NAME"))
            mLinha = mLinha + 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()

        XUSE(fPCFXPP, "SHARE")
        ' Only group "C" rows from fPCFXPP are loaded into the class grid.
        Call sx_SetFilter("C_GRUPO = 'C'")
        Call sx_GoTop()
        sClass.AllHeaderCaptions = "Cod;Classe"
        mMax = sx_RecCount()
        sClass.MaxVisible = mMax
        Call sx_GoTop()
        mLinha = 0
        Do While sx_Eof() = 0
            Call sClass.AddRow()
            Call sClass.set_ItemText(mLinha, 0, sx_GetString("C_CLASSE"))
            Call sClass.set_ItemText(mLinha, 1, sx_GetString("C_DESCR"))
            mLinha = mLinha + 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()


        XUSE(fPCFDPT, "SHARE")
        Call sx_GoTop()
        sDept.AllHeaderCaptions = "Cod;Departamento"
        mMax = sx_RecCount()
        sDept.MaxVisible = mMax
        Call sx_GoTop()
        mLinha = 0
        Do While sx_Eof() = 0
            Call sDept.AddRow()
            Call sDept.set_ItemText(mLinha, 0, sx_GetString("A_CODE"))
            Call sDept.set_ItemText(mLinha, 1, sx_GetString("A_NAME"))
            mLinha = mLinha + 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()


        XUSE(fPCFTAB, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFTAB1"))
        sMotivo.AllHeaderCaptions = "Cod;Motivo"
        mLinha = 0
        ' The seek places the cursor on the first "M" row of the ordered table, and the loop stops
        ' at the first row of another table or at end of file. MaxVisible is set afterwards from
        ' the rows actually added.
        Call sx_Seek("M")
        Do While sx_GetString("T_TABELA") = "M" And sx_Eof() = 0
            Call sMotivo.AddRow()
            Call sMotivo.set_ItemText(mLinha, 0, sx_GetString("T_CODE"))
            Call sMotivo.set_ItemText(mLinha, 1, sx_GetString("T_DESCR"))
            mLinha = mLinha + 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()
        sMotivo.MaxVisible = CInt(mLinha)

        XUSE(fPCFOPE, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFOPE"))
        sPedidoPor.AllHeaderCaptions = "Cod;Operador"
        mLinha = 0
        Call sx_GoTop()
        Do While sx_Eof() = 0
            Call sPedidoPor.AddRow()
            Call sPedidoPor.set_ItemText(mLinha, 0, sx_GetString("O_OPER"))
            Call sPedidoPor.set_ItemText(mLinha, 1, sx_GetString("O_NAME"))
            mLinha = mLinha + 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()
        sPedidoPor.MaxVisible = CInt(mLinha)

        'Carrega LOCAIS DE CARGAs
        sLocal.Clear()
        sLocal.AllHeaderCaptions = "Cod;Local"
        XUSE(fPCFALT, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFALT1"))
        ' Only the loading locations of the current client are listed, and at most 20 rows are
        ' visible at once.
        Call sx_Seek(mCliCode)
        mLinha = 0
        Do While sx_GetString("A_CLIENT") = mCliCode And sx_Eof() = 0
            Call sLocal.AddRow()
            Call sLocal.set_ItemText(mLinha, 0, sx_GetString("A_LOCAL"))
            Call sLocal.set_ItemText(mLinha, 1, sx_GetString("A_ADDR_1"))
            mLinha = mLinha + 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()
        sLocal.MaxVisible = CInt(IIf(mLinha > 20, 20, mLinha))

        sCambio.NumberDetectRegionalOptions = False
        sCambio.NumberDigitGroupingSymbol = "~"
        sCambio.NumberDecimalSymbol = mDecSym
        sCambio.NumberDigitGroupingSymbol = mDecSep
        ' The exchange rate takes five decimal places and uses the application's decimal symbol.
        sCambio.NumberOfDecimalDigits = 5

        'Conta a Receber

        Me.cbContasReceber.Checked = False
        ' The receivables box always starts unchecked and is hidden for "F", "C" and "D"
        ' documents.
        If mDocTp = "F" Or mDocTp = "C" Or mDocTp = "D" Then
            Me.cbContasReceber.Visible = False
        End If


        ' xLoadData runs only after every lookup grid has been filled.
        Call xLoadData()
        Call UltraTabControl1.Focus()

        ' On small screens the form opens maximized.
        If mSmallScreen Then
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub


End Class
