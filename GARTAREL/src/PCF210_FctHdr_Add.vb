' Creates the header record of a new supplier document for the supplier in mForCode and the type
' in mDocTp. On load it fills the dropdown grids with a fixed currency list, classes filtered from
' one table, reasons read from the tables file, and operators. It then fills the supplier fields
' and reserves the next internal document number by advancing the counter in the config table.
' Saving validates the input, appends one entry record, keeps its record number in mPointer1, then
' hides this form and opens the line-entry form modally.
Imports Apollo.ApolloAPI

Partial Public Class PCF210_FctHdr_Add
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Activated fires each time the form regains focus, so the cursor returns to the document
    ''' number after a dialog such as the supplier card closes.
    ''' </summary>
    Private Sub PCF210_FctHdr_Add_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        sNumber.Focus()

    End Sub

    Private Sub PCF210_FctHdr_Add_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vCount, vPos, vPosition As Object
        Dim vIndex As Integer

        sMoeda.AllHeaderCaptions = "Moeda"
        sMoeda.MaxVisible = 4

        ' VB sizes this array 0 to 4, but only indices 0 to 3 are filled and added, matching
        ' MaxVisible of 4.
        Dim vCurrency(4) As String

        vCurrency(0) = "EUR"
        vCurrency(1) = "USD"
        vCurrency(2) = "LIB"
        vCurrency(3) = "KZ "
        For vIndex = 0 To 3
            sMoeda.AddRow()
            sMoeda.set_ItemText(vIndex, 0, vCurrency(vIndex))
        Next

        XUSE(fPCFXPP, "SHARE")
        ' Only class records whose C_GRUPO is 'C' are read into the class grid.
        sx_SetFilter("C_GRUPO = 'C'")
        sx_GoTop()

        sClass.AllHeaderCaptions = "Cod;Classe"
        vCount = sx_RecCount()
        sClass.MaxVisible = vCount
        sx_GoTop()
        vPosition = 0
        Do While sx_Eof() = 0
            sClass.AddRow()
            ' Row index vPosition rises once per record, so the grid rows follow the table order:
            ' the code goes in column 0 and the description in column 1.
            sClass.set_ItemText(vPosition, 0, sx_GetString("C_CLASSE"))
            sClass.set_ItemText(vPosition, 1, sx_GetString("C_DESCR"))
            vPosition = vPosition + 1
            sx_Skip(1)
        Loop
        sx_Close()
        '' OPEN TABLES - MOTIVOS
        XUSE(fPCFTAB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))

        '' READ TABLES - MOTIVOS
        sMotivo.AllHeaderCaptions = "Cod;Motivo"
        vPosition = 0
        ' The seek lands on the first key starting with "M", and the loop stops once T_TABELA
        ' changes, so only reason entries are listed. This relies on the PCFTAB1 order grouping
        ' records by table.
        sx_Seek("M")
        Do While sx_GetString("T_TABELA") = "M" And sx_Eof() = 0
            sMotivo.AddRow()
            sMotivo.set_ItemText(vPosition, 0, sx_GetString("T_CODE"))
            sMotivo.set_ItemText(vPosition, 1, sx_GetString("T_DESCR"))
            vPosition = vPosition + 1
            sx_Skip(1)
        Loop
        sx_Close()
        ' MaxVisible is set after the loop to the number of rows added, which is zero if no reason
        ' exists.
        sMotivo.MaxVisible = vPosition

        '' OPEN TABLES - OPERADORES
        XUSE(fPCFOPE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFOPE"))

        '' READ TABLES - OPERADORES
        sPedidoPor.AllHeaderCaptions = "Cod;Operador"
        sVend.AllHeaderCaptions = "Cod;Operador"
        vPosition = 0
        sx_GoTop()
        ' Each operator goes into both grids at the same row index, so the requester and seller
        ' lists stay identical.
        Do While sx_Eof() = 0
            sPedidoPor.AddRow()
            sPedidoPor.set_ItemText(vPosition, 0, sx_GetString("O_OPER"))
            sPedidoPor.set_ItemText(vPosition, 1, sx_GetString("O_NAME"))
            sVend.AddRow()
            sVend.set_ItemText(vPosition, 0, sx_GetString("O_OPER"))
            sVend.set_ItemText(vPosition, 1, sx_GetString("O_NAME"))
            vPosition = vPosition + 1
            sx_Skip(1)
        Loop
        sx_Close()
        sPedidoPor.MaxVisible = vPosition
        sVend.MaxVisible = vPosition


        xDefineDocName(mDocTp)
        NicePanel2.HeaderText = mDocName

        ' Get supplier data
        xLoadSupplierData()

        sDate.Text = Today

        sForCode.Text = mForCode

        If mStockTp = "S" Then
            sStocks.CheckedIndex = 0
        Else
            sStocks.CheckedIndex = 1
        End If
        sConta.CheckedIndex = 0
        sCambio.Text = 1

        ' Define Internal Document Number
        Dim mDocRef As String

        ' The config table is opened read-write because the document counter is written back here,
        ' at load time rather than at save.
        XUSE(fPCFCNF, "RW")
        sx_GoTop()
        mDocRef = sx_GetString("R_FDOCNUM")
        vPos = CInt(Mid(mDocRef, 4, 5))
        ' Adding 100001 both increments and zero-pads the 5-digit part, e.g. "ABC00041" gives vPos
        ' 41, 100001+41 = 100042, Mid from 2 gives "00042", result "ABC00042". At 99999 the sum
        ' 200000 yields "00000".
        vPosition = Mid(mDocRef, 1, 3) & Mid(CStr(100001 + vPos), 2, 5)
        ' The new number is committed now, so cancelling or pressing Escape still leaves the
        ' counter advanced.
        sx_PutString("R_FDOCNUM", vPosition)
        sx_Commit()
        sx_Close()

        sInterno.Text = vPosition

        If mDocTp <> "C" Then GroupBox2.Visible = False
        sArred.Text = 2

        ' With regional detection off, the rate field uses mDecSym as decimal symbol and shows
        ' five decimals.
        sCambio.NumberDetectRegionalOptions = False
        sCambio.NumberDigitGroupingSymbol = "~"
        sCambio.NumberDecimalSymbol = mDecSym
        sCambio.NumberDigitGroupingSymbol = mDecSep
        sCambio.NumberOfDecimalDigits = 5

        ' The seller defaults to the current operator in mOper.
        sVend.EditText = mOper
    End Sub

    ''' <summary>
    ''' Choosing EUR hides the rate and rounding fields and resets them to 1 and 2, so a rate typed
    ''' for another currency is not saved with a EUR document.
    ''' </summary>
    Private Sub sMoeda_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles sMoeda.SelChange
        If sMoeda.EditText = "EUR" Then
            sCambio.Visible = False
            lblCambio.Visible = False
            sArred.Visible = False
            Label1.Visible = False
            sCambio.Text = 1.0
            sArred.Text = 2
        Else
            sCambio.Visible = True
            lblCambio.Visible = True
            sArred.Visible = True
            Label1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Looks up mForCode in the PCFFOR1 order. When found it copies the supplier fields into the
    ''' controls and keeps the record number in mPointerP2. When not found the fields are left
    ''' untouched, but notes and the default currency are still set.
    ''' </summary>
    Public Function xLoadSupplierData()
        Dim vAmount3 As Object

        XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(mForCode)
        If sx_Found() = True Then
            mForCode = sx_GetString("F_SUPPLIER")
            mForName = sx_GetString("F_NAME")
            sForName.Text = mForName
            sName.Text = mForName
            sContact.Text = sx_GetString("F_CONTACT")
            sSin.Text = sx_GetString("F_SIN")
            sAddr1.Text = sx_GetString("F_ADDR_1")
            sAddr2.Text = sx_GetString("F_ADDR_2")
            sCity.Text = sx_GetString("F_CITY")
            sPostal.Text = sx_GetString("F_POSTAL")
            sPtlNm.Text = sx_GetString("F_PTL_NM")
            sCountry.Text = sx_GetString("F_COUNTRY")
            sPhone.Text = sx_GetString("F_PHONE1")
            sFax.Text = sx_GetString("F_PHONE2")
            sEmail.Text = sx_GetString("F_PHONE3").ToLower()
            sMovel.Text = sx_GetString("F_PHONE4")
            ' F_WARN is held until after the currency is chosen and is shown as a message only
            ' when it isn't blank.
            vAmount3 = sx_GetString("F_WARN")
            sPrazo.Text = CInt(sx_GetInteger("F_DAYS_PP"))
            mPointerP2 = sx_RecNo()
        End If
        sx_Close()

        ' Get all notes
        xGetNotes("F", mForCode)
        sObs.Text = mNotesText

        ' The default currency comes from the country code: USA, UK and ANG map to their
        ' currencies, and any other value gives EUR.
        If Trim(sCountry.Text) = "USA" Then
            sMoeda.EditText = "USD"
        ElseIf Trim(sCountry.Text) = "UK" Then
            sMoeda.EditText = "LIB"
        ElseIf Trim(sCountry.Text) = "ANG" Then
            sMoeda.EditText = "KZ"
        Else
            sMoeda.EditText = "EUR"
        End If

        If Trim(vAmount3) <> "" Then
            MsgBox(vAmount3, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, mSystemName)
        End If

    End Function

    ''' <summary>
    ''' Errors are gathered into mMsg and shown together in one box, and nothing is written while
    ''' any exist.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        mMsg = ""

        If Trim(sNumber.Text) = "" Then mMsg = mMsg & "Número de Documento tem de ser introduzido" & vbNewLine

        XUSE(fPCFENT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFENT1"))
        ' The key is supplier code, then document number, then type. A duplicate is reported
        ' whenever this seek doesn't leave the cursor at end of file.
        sx_Seek(mForCode & sNumber.Text & mDocTp)
        If sx_Eof() = False Then mMsg = mMsg & "Número de Documento já existe para este fornecedor - tem de ser diferente" & vbNewLine
        sx_Close()

        ' A non-EUR document whose rate is still 1 is rejected, forcing the user to enter a rate.
        If sMoeda.EditText <> "EUR" And sCambio.Text = 1 Then
            mMsg = mMsg & "Moeda não é EUR: entre o câmbio" & vbNewLine
        End If

        ' Show all errors as MsgBox
        If Trim(mMsg) <> "" Then
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If

        If MsgBox("Tem a certeza que quer guardar as alterações?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Create document records
            XUSE(fPCFENT, "RW")
            ' The blank record is appended and then locked before its fields are written.
            sx_AppendBlank()
            sx_Rlock(sx_RecNo)

            sx_PutString("F_CLIENT", mForCode)
            sx_PutString("F_NUMBER", sNumber.Text)
            sx_PutString("F_TYPE", mDocTp)
            sx_PutDateString("F_INV_DT", sDate.Text)
            If mDocTp = "G" Then sx_PutString("F_GUIA", sNumber.Text)
            If sStocks.CheckedIndex = 0 Then sx_PutDateString("F_STOCK_DT", sStockDt.Text)
            sx_PutString("F_STATUS", "C")
            sx_PutString("F_VEND", sVend.EditText)
            sx_PutDateString("F_STAT_DT", Today.ToShortDateString)
            sx_PutString("F_NAME", mForName)
            ' The due date is the document date plus sPrazo days, e.g. a term of 30 gives a date
            ' 30 days after sDate.
            sx_PutDateString("F_SCHED_DT", DateAdd(DateInterval.Day, CDbl(sPrazo.Text), CDate(sDate.Text)))
            sx_PutDouble("F_CAMBIO", CDbl(sCambio.Text))
            sx_PutDouble("F_CAMBIOX", mEscEcu)
            sx_PutString("F_MOEDA", sMoeda.EditText)
            sx_PutString("F_TAXA", "C")
            sx_PutString("F_ROUND", sArred.Text)
            ' The notes are split into four 35-character slices, so text past 140 characters is
            ' dropped, and slices beyond the text's end are empty.
            sx_PutString("F_COMM_1", Mid(sObs1.Text, 1, 35))
            sx_PutString("F_COMM_2", Mid(sObs1.Text, 36, 35))
            sx_PutString("F_COMM_3", Mid(sObs1.Text, 71, 35))
            sx_PutString("F_COMM_4", Mid(sObs1.Text, 106, 35))
            sx_PutDouble("F_DOWN", sPrazo.Text)
            sx_PutDouble("F_TRANSP", sTransp.Text)
            sx_PutString("F_TRA_REM", sTranspDescr.Text)
            If sStocks.CheckedIndex = 0 Then sx_PutString("F_STOCK_TP", "S") Else sx_PutString("F_STOCK_TP", "N")
            If sConta.CheckedIndex = 0 Then sx_PutString("F_CONTA", "F") Else sx_PutString("F_CONTA", "D")
            sx_PutString("F_DOCNUM", sInterno.Text)

            ' Write classification and Credit Note fields
            sx_PutString("F_CLASS", sClass.EditText)
            sx_PutString("F_CENTRO", sCentro.EditText)
            sx_PutString("F_PED_MTV", sMotivo.Text)
            sx_PutString("F_PED_OPER", sPedidoPor.Text)

            ' The record number is read before sx_Close, while sx_RecNo still refers to the new
            ' record.
            mPointer1 = sx_RecNo()
            sx_Commit()
            sx_Close()

            '' PROGRAM - Create Document Lines
            Me.Hide()
            Dim mFrm As New PCF220_ListItens
            mFrm.ShowDialog()
        End If

    End Sub

    Private Sub PCF210_FctHdr_Add_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape disposes the form without saving. Enter and Down move to the next control, and Up
        ' moves to the previous one.
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub sStocks_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sStocks.ValueChanged
        ' The stock date is shown only for the first option and defaults to the document date;
        ' otherwise it is cleared to the empty date mask. Saving writes F_STOCK_DT only for the
        ' first option.
        If sStocks.CheckedIndex = 0 Then
            sStockDt.Visible = True
            Label10.Visible = True
            sStockDt.Text = sDate.Text
        Else
            sStockDt.Visible = False
            Label10.Visible = False
            sStockDt.Text = "  /  /    "
        End If
    End Sub

    Private Sub btnCliObs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCliObs.Click
        Dim mFrm As New PCFFOR_Ficha_Fornecedor
        mFrm.ShowDialog()
    End Sub

End Class
