' Creates a new customer order for the client held in Dranovik1. On load the form takes the next
' order number from the counter record, fills the pick lists from the method, seller and
' delivery-location tables, and prefills its fields from the client record through xLoadData.
' Saving checks the customer's order number for duplicates, validates dates and numbers, appends
' one order record, stores the notes, logs the addition and opens PCFL23. Cancel steps the counter
' back when no later number has been taken. Every table access opens a table with XUSE, works on
' it with sx_ calls that take no table argument, and closes it with sx_Close before the next one
' is opened.
Option Explicit On

Imports Apollo.ApolloAPI

Public Class pcfL21

    ''' <summary>
    ''' The order of steps matters. The number is reserved first, so the header, the notes and the
    ''' save all use it. The lists are filled before xLoadData sets their edit text from the client
    ''' record.
    ''' </summary>
    Private Sub pcfL21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        xSetTooltips()

        ' The body runs once and leaves through Exit While.
        While True

            ' The counter record is opened read-write and locked, so the read, increment and write
            ' of R_ENCNUM happen while the lock is held.
            XUSE(Dranovik1.fPCFCNF, "RW")

            sx_GoTop()

            sx_Rlock(sx_RecNo())

            Dim C As String = sx_GetString("R_ENCNUM")

            Dim A As Object = CInt(Mid(C, 4, 5))
            ' This keeps the first three characters and adds one to the five digits after them,
            ' padded with zeros. For example, "xxx00041" gives A = 41, and 100001 + 41 = 100042,
            ' whose characters 2 to 6 give "xxx00042". From 99999 the sum is 200000, so the number
            ' becomes "00000".
            Dim B As Object = Mid(C, 1, 3) & Mid(100001 + A, 2, 5)

            sx_PutString("R_ENCNUM", B)

            sx_Commit()

            sx_Close()

            ' btnCancel_Click compares the stored counter against mNumber.
            Dranovik1.mNumber = B

            Exit While

        End While

        Dranovik1.mStatus = "A"

        sNumber.Text = Dranovik1.mNumber

        ' This loads the notes stored under type "N" and this number into mNotesText. The save
        ' writes them back under the same key.
        xGetNotes("N", Dranovik1.mNumber)
        sNotes.Text = Dranovik1.mNotesText

        NicePanel1.HeaderText = "Nova Encomenda para o Cliente " & Trim(Dranovik1.mCliCode) & "-" & Trim(Dranovik1.mCliName) & " (" & Dranovik1.mNumber & ")"

        XUSE(Dranovik1.fPCFMET, "SHARE")

        sMethod.AllHeaderCaptions = "Cod;Método"

        sMethod.MaxVisible = sx_RecCount()

        sx_GoTop()

        Dim C1 As Object = 0

        ' The row index C1 advances with each AddRow, so each record fills the row just added.
        While sx_Eof() = 0

            sMethod.AddRow()

            sMethod.ItemText(CInt(C1), 0) = sx_GetString("C_CODE")
            sMethod.ItemText(CInt(C1), 1) = sx_GetString("C_NAME")

            C1 = C1 + 1

            sx_Skip(1)

        End While

        sx_Close()

        sMoeda.AllHeaderCaptions = "Moeda"

        sMoeda.MaxVisible = 2

        Dim Moedagem(2) As String

        Moedagem(0) = "EUR"
        Moedagem(1) = "USD"

        For index = 0 To 1

            sMoeda.AddRow()

            sMoeda.ItemText(index, 0) = Moedagem(index)

        Next

        sMoeda.EditText = Moedagem(0)

        ' The rate field starts hidden because EUR is preselected. sMoeda_ValueChanged shows it
        ' for other currencies.
        sCambio.Visible = False

        lblCambio.Visible = False

        XUSE(Dranovik1.fPCFVEN, "SHARE")

        sVend.AllHeaderCaptions = "Cod;Vendedor"
        sResp.AllHeaderCaptions = "Cod;Responsável"
        sPedeOp.AllHeaderCaptions = "Cod;Pedido por"
        sAuthOp.AllHeaderCaptions = "Cod;Autorizado por"

        ' One record count sizes all four seller lists, because each record is added to every
        ' list.
        Dim D As Object = sx_RecCount()

        sVend.MaxVisible = D
        sResp.MaxVisible = D
        sPedeOp.MaxVisible = D
        sAuthOp.MaxVisible = D

        sx_GoTop()

        C1 = 0

        While sx_Eof() = 0

            sVend.AddRow()
            sVend.ItemText(CInt(C1), 0) = sx_GetString("A_CODE")
            sVend.ItemText(CInt(C1), 1) = sx_GetString("A_NAME")

            sResp.AddRow()
            sResp.ItemText(CInt(C1), 0) = sx_GetString("A_CODE")
            sResp.ItemText(CInt(C1), 1) = sx_GetString("A_NAME")

            sPedeOp.AddRow()
            sPedeOp.ItemText(CInt(C1), 0) = sx_GetString("A_CODE")
            sPedeOp.ItemText(CInt(C1), 1) = sx_GetString("A_NAME")

            sAuthOp.AddRow()
            sAuthOp.ItemText(CInt(C1), 0) = sx_GetString("A_CODE")
            sAuthOp.ItemText(CInt(C1), 1) = sx_GetString("A_NAME")

            C1 = C1 + 1

            sx_Skip(1)

        End While

        sx_Close()

        sLocal.Clear()

        sLocal.AllHeaderCaptions = "Cod;Local" ' Local

        XUSE(Dranovik1.fPCFALT, "SHARE")

        ' The PCFALT1 order lets the seek land on this client's first location. The loop stops at
        ' the first record of another client or at end of file.
        sx_SetOrder(sx_TagArea("PCFALT1"))

        sx_Seek(Dranovik1.mCliCode)

        C1 = 0

        While sx_GetString("A_CLIENT") = Dranovik1.mCliCode And sx_Eof() = 0

            sLocal.AddRow()
            sLocal.ItemText(CInt(C1), 0) = sx_GetString("A_LOCAL")
            sLocal.ItemText(CInt(C1), 1) = sx_GetString("A_ADDR_1")

            C1 = C1 + 1

            sx_Skip(1)

        End While

        sx_Close()

        ' The list shows at most 20 rows. For example, 35 locations show 20 rows and 3 locations
        ' show 3.
        sLocal.MaxVisible = IIf(C1 > 20, 20, C1)

        ' The rate uses the decimal symbol from Dranovik1 instead of the regional settings, and it
        ' shows five decimal places.
        sCambio.NumberDetectRegionalOptions = False

        sCambio.NumberDigitGroupingSymbol = "~"

        sCambio.NumberDecimalSymbol = Dranovik1.mDecSym
        sCambio.NumberDigitGroupingSymbol = Dranovik1.mDecSep
        sCambio.NumberOfDecimalDigits = 5

        xLoadData()

        UltraTabPageControl1.Focus()

        sPrevista.Focus()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' For one specific mContrib value, the customer's order number is limited to 15 characters
        ' after trimming, and nothing is written past this check.
        If Trim(Dranovik1.mContrib) = "502884347" And Len(Trim(sEncCli.Text)) > 15 Then

            MsgBox("Encomenda de cliente pode ter um máximo de 15 caracteres", MsgBoxStyle.Critical, Nothing)

            Return

        End If

        ' Disabled to block a second save. It is re-enabled only on the duplicate and invalid date
        ' paths, because a successful save disposes the form.
        btnSave.Enabled = False

        Dim B As Object, C As Object

        ' The duplicate check runs only when a customer order number was typed. The Space(40)
        ' default from xLoadData trims to empty, so it skips the check.
        If Len(Trim(sEncCli.Text)) <> 0 Then

            ' The key is the client code padded or cut to 8 characters, then the order number
            ' padded or cut to 20. For example, client "C1" with order "PO7" gives "C1" plus six
            ' spaces, then "PO7" plus 17 spaces.
            Dim Temp As String = Mid(Trim(Dranovik1.mCliCode) & Space(8), 1, 8) & Mid(Trim(sEncCli.Text) & Space(20), 1, 20)

            XUSE(Dranovik1.fPCFECL, "SHARE")

            sx_SetOrder(sx_TagArea("PCFECL3"))

            ' Exact matching makes the seek need the whole 28-character key rather than a prefix.
            ' Both branches reset it to False before closing.
            sx_SetExact(True)

            sx_Seek(Temp)

            If sx_Found() Then

                B = sx_RecNo.ToString

                ' The message shows the record number plus the existing order's number and
                ' customer order number, so the user can find it.
                C = sx_GetString("E_NUMBER") & "+" & sx_GetString("E_ENCNUM")

                sx_SetExact(False)

                sx_Close()

                btnSave.Enabled = True

                MsgBox("Nº de Encomenda de Cliente já existe" & vbCrLf & "Chave: «" & Temp & "»" & vbCrLf & "Recno:" & B & " Encnum:" & C, MsgBoxStyle.Critical, Nothing)

                sEncCli.Focus()

                Return

            Else
                sx_SetExact(False)

                sx_Close()

            End If

        End If

        ' The implicit Date conversion throws if the text is not a valid date, so such a date is
        ' refused here.
        If Not IsDate(sPrevista.Text) Or Not IsDate(sDate.Text) Then btnSave.Enabled = True : MsgBox("Data inválida", MsgBoxStyle.Critical, Nothing) : Return
        Dim PED_DATE As Date = sPrevista.Text

        Dim ENC_DATE As Date = sDate.Text

        ' CDbl throws on empty or non-numeric text, so the numbers too are converted here, before
        ' the record is appended.
        Dim DAYS_PP As Double = CDbl(sPrazoPag.Text)

        Dim CAMBIO As Double = CDbl(sCambio.Text)

        ' The notes are split into three 72-character slices: characters 1-72, 73-144 and 145-216.
        ' Text past 216 is not in these fields, while xSaveNotes below stores the full trimmed
        ' text.
        Dim A1 As Object = Mid(sNotes.Text, 1, 72)
        Dim A2 As Object = Mid(sNotes.Text, 73, 72)
        Dim A3 As Object = Mid(sNotes.Text, 145, 72)

        XUSE(Dranovik1.fPCFECL, "RW")

        ' The blank record is locked before its fields are filled, and it is committed and
        ' unlocked below.
        sx_AppendBlank()

        sx_Rlock(sx_RecNo)

        sx_PutString("E_CLIENT", Dranovik1.mCliCode)
        sx_PutString("E_NUMBER", Dranovik1.mNumber)
        sx_PutString("E_NAME", Dranovik1.mCliName)
        sx_PutString("E_SIN", sSin.Text)
        sx_PutDateString("E_DATE", sDate.Text)
        sx_PutString("E_ENCNUM", sEncCli.Text)
        sx_PutString("E_CONTACT", sContact.Text)
        sx_PutString("E_REF", sRef.Text)
        sx_PutDouble("E_DAYS_PP", DAYS_PP)
        sx_PutString("E_METHOD", sMethod.Text)
        sx_PutString("E_OBS_1", A1)
        sx_PutString("E_OBS_2", A2)
        sx_PutString("E_OBS_3", A3)
        sx_PutString("E_MOEDA", sMoeda.EditText)
        sx_PutDouble("E_CAMBIO", CAMBIO)
        sx_PutString("E_TAXA", "C") ' Taxa de câmbio
        sx_PutDateString("E_PREVISTA", sPrevista.Text)
        sx_PutDouble("E_ROUND", 2)
        sx_PutString("E_STATUS", "A")

        ' This is the delivery lead time in days. An order date of 01/03 and an expected date of
        ' 15/03 give 14. An expected date before the order date gives a negative number.
        Dim PRAZO As Object = DateDiff(DateInterval.Day, ENC_DATE, PED_DATE)

        sx_PutDouble("E_PRAZO", CDbl(PRAZO))            ' Prazo de entrega (em dias)
        sx_PutString("E_VEND", sVend.EditText)          ' Vendedor
        sx_PutString("E_OPER", Dranovik1.mOper)         ' Operador
        sx_PutString("E_RESP", sResp.EditText)          ' Responsável de aprovação
        sx_PutString("E_PEDE_OP", sPedeOp.EditText)     ' Pedido por...
        sx_PutDateString("E_PEDE_DT", sPedeDt.Text)     ' em...
        sx_PutString("E_AUTO_OP", sAuthOp.EditText)     ' Autorizado por...
        sx_PutDateString("E_AUTO_DT", sAuthDt.Text)     ' em...

        ' With no delivery location chosen, the order takes code "00" and the client's own
        ' address. Otherwise it takes the chosen location's fields, which sLocal_SelChange or
        ' btnSede_Click fill.
        If Len(Trim(sEntregaLocal.Text)) = 0 Then

            sx_PutString("E_LOCAL", "00")
            sx_PutString("E_ADDR_1", sAddr1.Text)
            sx_PutString("E_ADDR_2", sAddr2.Text)
            sx_PutString("E_CITY", sCity.Text)
            sx_PutString("E_POSTAL", sPostal.Text)
            sx_PutString("E_PTL_NM", sPtlNm.Text)
            sx_PutString("E_COUNTRY", sCountry.Text)

        Else

            sx_PutString("E_LOCAL", sEntregaLocal.Text)
            sx_PutString("E_ADDR_1", sEntregaAddr1.Text)
            sx_PutString("E_ADDR_2", sEntregaAddr2.Text)
            sx_PutString("E_CITY", sEntregaCity.Text)
            sx_PutString("E_POSTAL", sEntregaPostal.Text)
            sx_PutString("E_PTL_NM", sEntregaPtlNm.Text)
            sx_PutString("E_COUNTRY", sEntregaCountry.Text)

        End If

        ' mEclRec and mPointer1 both take the new record's number, read before the table is
        ' closed.
        Dranovik1.mEclRec = sx_RecNo

        sx_Commit()

        sx_Unlock(sx_RecNo())

        Dranovik1.mPointer1 = sx_RecNo()

        sx_Close()

        xSaveNotes("N", Dranovik1.mNumber, Trim(sNotes.Text))

        xLog("ADICIONADO", "ENC CLI", Dranovik1.mNumber, Dranovik1.mCliCode, "", "", "")

        ' The form is hidden before the modal PCFL23 opens, and this handler returns only after
        ' that window closes.
        Me.Hide()

        Dim A9 As New PCFL23

        A9.ShowDialog()

    End Sub

    ''' <summary>
    ''' The "Retorna" tool closes the form. Every other tool key is passed to
    ''' Dranovik1.xToolBar1Click together with this form.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs)

        If e.Tool.Key = "Retorna" Then

            Me.Dispose()

            Exit Sub

        End If

        Dranovik1.xToolBar1Click(Nothing, e.Tool.Key, Nothing, Me)

    End Sub

    ''' <summary>
    ''' EUR forces the rate to 1 and hides it, so the save's CDbl reads 1. Any other currency shows
    ''' the field so the user can enter the rate.
    ''' </summary>
    Private Sub sMoeda_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sMoeda.SelChange

        If sMoeda.Text() = "EUR" Then

            sCambio.Visible = False

            lblCambio.Visible = False

            sCambio.Text = 1

            Exit Sub

        End If

        sCambio.Visible = True

        lblCambio.Visible = True

    End Sub

    ''' <summary>
    ''' Copies the client record found by code in the NORVALIA1 order into the form fields and the
    ''' Dranovik1 credit values, and sets the defaults for a new order. If no record matches, the
    ''' fields stay unchanged and the table is only closed.
    ''' </summary>
    Function xLoadData()

        XUSE(Dranovik1.fNORVALIA, "SHARE")

        sx_SetOrder(sx_TagArea("NORVALIA1"))

        sx_Seek(Dranovik1.mCliCode)

        ' sx_Found returns -1 for a match, the Visual Basic value of True.
        If sx_Found() = -1 Then

            Dranovik1.mPointerP2 = sx_RecNo()

            Dranovik1.mCliCode = sx_GetString("C_CLIENT")
            Dranovik1.mCliName = sx_GetString("C_NAME")

            sCompany.Text = Dranovik1.mCliName
            sContact.Text = sx_GetString("C_CONTACT")

            ' The number becomes text here, and the save converts it back with CDbl.
            sPrazoPag.Text = sx_GetDouble("C_DAYS_PP")

            sMethod.EditText = sx_GetString("C_METHOD")

            sVend.EditText = sx_GetString("C_VEND")
            sResp.EditText = sx_GetString("C_RESP")

            sEntregaAddr1.Text = sx_GetString("C_ADDR_1")
            sEntregaAddr2.Text = sx_GetString("C_ADDR_2")
            sEntregaCity.Text = sx_GetString("C_CITY")
            sEntregaPostal.Text = sx_GetString("C_POSTAL")
            sEntregaPtlNm.Text = sx_GetString("C_PTL_NM")
            sEntregaCountry.Text = sx_GetString("C_COUNTRY")

            ' The requester defaults to the client's seller, and the request date defaults to
            ' today.
            sPedeOp.EditText = sx_GetString("C_VEND")
            sPedeDt.Text = Today

            sName.Text = Dranovik1.mCliName
            sSin.Text = sx_GetString("C_SIN")
            sAddr1.Text = sx_GetString("C_ADDR_1")
            sAddr2.Text = sx_GetString("C_ADDR_2")
            sCity.Text = sx_GetString("C_CITY")
            sPostal.Text = sx_GetString("C_POSTAL")
            sPtlNm.Text = sx_GetString("C_PTL_NM")
            sCountry.Text = sx_GetString("C_COUNTRY")
            sPhone.Text = sx_GetString("C_PHONE1")
            sFax.Text = sx_GetString("C_PHONE2")
            sEmail.Text = sx_GetString("C_PHONE3")
            sMovel.Text = sx_GetString("C_PHONE4")

            Dim A10 As Object = sx_GetString("C_WARN")

            Dranovik1.mPlafMoe = sx_GetString("C_PLAF_MOE")

            Dranovik1.mPlafond = sx_GetDouble("C_PLAFOND")

            Dranovik1.mPlafInt = sx_GetDouble("C_PLAF_INT")

            Dranovik1.mPlafond2 = sx_GetDouble("C_PLAFOND2")

            Dranovik1.mPlafInt2 = sx_GetDouble("C_PLAF_IN2")
            ' The pattern groups thousands and shows at most two decimals, using the current
            ' culture's separators.
            sPlafond.Text = Format(Dranovik1.mPlafond, "###,###.##")
            sPlafInt.Text = Format(Dranovik1.mPlafInt, "###,###.##")
            sWarning.Text = A10

            sDate.Text = Today
            sPrevista.Text = Today
            sPrazoEnt.Text = 0
            ' Blank 40-space text trims to empty, so the save skips the duplicate check until a
            ' number is typed.
            sEncCli.Text = Space(40)
            sRef.Text = Space(40)
            sMoeda.EditText = "EUR"
            sCambio.Text = 1

        End If

        sx_Close()

    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' The counter record is reopened and locked, as in Load, before it is compared and
        ' rewritten.
        XUSE(Dranovik1.fPCFCNF, "RW")

        sx_GoTop()

        sx_Rlock(sx_RecNo())

        Dim C As Object = sx_GetString("R_ENCNUM")

        Dim A As Object = CInt(Mid(C, 4, 5))

        ' This steps the stored counter back by one, only while it still holds this window's
        ' number. For example, 00042 gives 100041, which becomes "00041". At 00000 the sum is
        ' 99999, which yields only four digits.
        Dim B As Object = Mid(C, 1, 3) & Mid(100001 + A - 2, 2, 5)

        ' If another window has reserved a later number since this one, the counter is left as it
        ' is, so that number is not issued again.
        If Trim(C) = Trim(Dranovik1.mNumber) Then
            sx_PutString("R_ENCNUM", B)

            sx_Commit()
        End If

        sx_Close()

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Escape closes the form without Cancel's step-back, so the reserved number stays used. Tab
    ''' sends a Home keystroke, and other keys go to xSetKey.
    ''' </summary>
    Private Sub pcfL21_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then

            Me.Dispose()

            Exit Sub

        End If

        If e.KeyCode = Keys.Tab Then

            SendKeys.Send("{HOME}")

            Exit Sub

        End If

        xSetKey(e.KeyCode)

    End Sub

    Function xSetTooltips()

        Dim A1 As Object = "O nome do Cliente"
        Dim A2 As Object = "Data da Encomenda"
        Dim A3 As Object = "Data prevista de entrega para a totalidade da encomenda." & vbCrLf & _
                            "A cada item da encomenda poderá ser atribuida uma data de" & vbCrLf & _
                            "entrega, diferente desta data."
        Dim A4 As Object = "Nº de encomenda do Cliente"
        Dim A5 As Object = "A n/referência"
        Dim A6 As Object = "EUR, USD, etc."
        Dim A7 As Object = "Para moedas diferentes de EUR entrar aqui o câmbio em relação ao EUR"
        Dim A8 As Object = "Prazo de Pagamento"
        Dim A9 As Object = "Modo de Pagamento (Cheque, Letra, etc.)"
        Dim B1 As Object = "Código de Vendedor"
        Dim B2 As Object = "Código do Responsável pela aprovação da encomenda"
        Dim B3 As Object = "Notas diversas. Faça clique com o botão direito para um menu de opções"

        ToolTip1.SetToolTip(sCompany, A1)
        ' Passing Nothing clears any tooltip on the contact field.
        ToolTip1.SetToolTip(sContact, Nothing)
        ToolTip1.SetToolTip(sDate, A2)
        ToolTip1.SetToolTip(sPrevista, A3)
        ToolTip1.SetToolTip(sEncCli, A4)
        ToolTip1.SetToolTip(sRef, A5)
        ToolTip1.SetToolTip(sMoeda, A6)
        ToolTip1.SetToolTip(sCambio, A7)
        ToolTip1.SetToolTip(sPrazoPag, A8)
        ToolTip1.SetToolTip(sMethod, A9)
        ToolTip1.SetToolTip(sVend, B1)
        ToolTip1.SetToolTip(sResp, B2)
        ToolTip1.SetToolTip(sNotes, B3)

    End Function

    Private Sub btnCliObs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCliObs.Click

        Dim A1 As New NORVALIA_Ficha

        A1.ShowDialog()

    End Sub

    ''' <summary>
    ''' The handler is attached to both date fields, so the lead time follows a change to either
    ''' one.
    ''' </summary>
    Private Sub sPrevista_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sPrevista.Change, sDate.Change

        Dim D As Object
        Dim T As String

        T = sPrevista.Text

        ' Skips while the expected date is blank, still the mask placeholder, or either date is
        ' incomplete or invalid. This handler also runs when the order date changes.
        If Mid(T, 1, 1) = " " Or T = "__/__/____" Or T = "" Or Not IsDate(T) Or Not IsDate(sDate.Text) Then

            Exit Sub

        End If

        Dim ENC_DATE As Date = sDate.Text
        Dim ENT_DATE As Date = sPrevista.Text

        ' Counts calendar days. For example, an order date of 10/05 and an expected date of 08/05
        ' give -2.
        D = DateDiff(DateInterval.Day, ENC_DATE, ENT_DATE)

        sPrazoEnt.Text = D

    End Sub

    ''' <summary>
    ''' Fills the delivery fields from the location picked in sLocal.
    ''' </summary>
    Private Sub sLocal_SelChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sLocal.SelChange

        Dim A1 As Object = sLocal.EditText

        XUSE(Dranovik1.fPCFALT, "SHARE")

        sx_SetOrder(sx_TagArea("PCFALT1"))

        ' The seek key is the client code followed by the selected location code, in the same
        ' PCFALT1 order Load uses. The fields are filled only when the seek leaves the table short
        ' of end of file.
        sx_Seek(Dranovik1.mCliCode & A1)

        If sx_Eof() = 0 Then

            sEntregaLocal.Text = sx_GetString("A_LOCAL")
            sEntregaAddr1.Text = sx_GetString("A_ADDR_1")
            sEntregaAddr2.Text = sx_GetString("A_ADDR_2")
            sEntregaCity.Text = sx_GetString("A_CITY")
            sEntregaPostal.Text = sx_GetString("A_POSTAL")
            sEntregaPtlNm.Text = sx_GetString("A_PTL_NM")
            sEntregaCountry.Text = sx_GetString("A_COUNTRY")

        End If

        sx_Close()

    End Sub

    ''' <summary>
    ''' Opens the locations dialog modally. The sLocal list is not reloaded afterwards.
    ''' </summary>
    Private Sub btnLocais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocais.Click

        Dim A1 As New NORVALIA_Locais

        A1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Sets delivery to the head office with code "00", matching the save's blank-location branch
    ''' but showing the address in the delivery fields.
    ''' </summary>
    Private Sub btnSede_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSede.Click

        sEntregaLocal.Text = "00"
        sEntregaAddr1.Text = sAddr1.Text
        sEntregaAddr2.Text = sAddr2.Text
        sEntregaCity.Text = sCity.Text
        sEntregaPostal.Text = sPostal.Text
        sEntregaPtlNm.Text = sPtlNm.Text
        sEntregaCountry.Text = sCountry.Text

    End Sub

End Class
