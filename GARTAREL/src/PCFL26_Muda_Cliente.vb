' Moves either an order (when mModulo is "PCFL80") or a quote (when it is "PCFK80") to a different
' client. On load, the header record at mPointer1 is read for its number and current client, and
' the old client code is kept in mOldCliCode. The combo box is then filled with client codes from
' NORVALIA. A toggle button widens the combo box so it lists client names instead, and xPosCli
' turns a chosen name back into a code and restores the compact layout, including when OK gains
' focus. On OK the new client is looked up, every item line of the document and then its header
' are rewritten with the client's code, name and address fields, and a log entry records the old
' and new codes.
Imports Apollo.ApolloAPI
Imports Infragistics.Win.UltraWinGrid
Imports FarPoint.Win.Spread.JetCellTypes
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.CalcEngine
Imports System.ComponentModel

Public Class PCFL26_Muda_Cliente


    '''============================================================================
    ''' <summary> Declare Local variables </summary>
    '''============================================================================
    Private mTop As Integer = 152
    Private mWid1 As Integer = 104
    Private mLef1T As Integer = 112
    Private mLef1B As Integer = 224
    Private mWid2 As Integer = 304
    Private mLef2T As Integer = 16
    Private mLef2B As Integer = 328
    ''' <summary>
    ''' Client code of the document as read on load, kept because mCliCode is overwritten with the
    ''' new code before the log call needs the old one.
    ''' </summary>
    Private mOldCliCode As String = ""

    Private Sub PCFL26_Muda_Cliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '''============================================================================
        ''' <summary> Set tooltips </summary>
        '''============================================================================
        xSetTooltips()

        '''============================================================================
        ''' <summary> Get order Data </summary>
        '''============================================================================
        If mModulo = "PCFL80" Then
            XUSE(fPCFECL, "SHARE")
            ' mPointer1 is used as a record number, so the header is reached directly by position
            ' rather than by key.
            sx_Go(CType(mPointer1, Integer))
            mNumber = sx_GetString("E_NUMBER")
            mCliCode = sx_GetString("E_CLIENT")
            mCliName = sx_GetString("E_NAME")
            sx_Close()
            mOldCliCode = mCliCode
            mMsg = "A encomenda nº " + mNumber + " do Cliente " + Trim(mCliName) + " será transferida para o Cliente a seguir indicado."
            Label1.Text = mMsg

            ' Load Combo Box with Codes
            sCliCode.Items.Clear()
            ' In code mode the list is filled in NORVALIA1 order with C_CLIENT values.
            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            End While
            sx_Close()
        ElseIf mModulo = "PCFK80" Then
            XUSE(fPCFORC, "SHARE")
            sx_Go(CType(mPointer1, Integer))
            mNumber = sx_GetString("K_ORCAM")
            mCliCode = sx_GetString("K_CLIENT")
            mCliName = sx_GetString("K_NAME")
            sx_Close()
            mOldCliCode = mCliCode
            mMsg = "O Orçamento nº " + mNumber + " do Cliente " + Trim(mCliName) + " será transferida para o Cliente a seguir indicado."
            Label1.Text = mMsg

            ' Load Combo Box with Codes
            sCliCode.Items.Clear()
            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            End While
            sx_Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        '''============================================================================
        ''' <summary> Test if Response is Blank </summary>
        '''============================================================================
        If Trim(sCliCode.Text) = "" Then
            MsgBox("Por favor, entre um Código de Cliente", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Open Client
        mCliCode = sCliCode.Text
        ' The box is expected to hold a code here, sought on NORVALIA1; a name picked in wide mode
        ' has already been turned into a code by xPosCli through the OK GotFocus handler.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        Dim mC_CONTACT As Object
        Dim mC_SIN As Object
        Dim mC_ADDR_1 As Object
        Dim mC_ADDR_2 As Object
        Dim mC_CITY As Object
        Dim mC_POSTAL As Object
        Dim mC_PTL_NM As Object
        ' sx_Found returns -1 on a hit (the VB True value), so any other result is treated as an
        ' unknown client and nothing is written.
        sx_Seek(mCliCode)
        If sx_Found() = -1 Then
            ' The code is taken back from the client record rather than from the typed text, so
            ' what is written comes from the record itself.
            mCliCode = sx_GetString("C_CLIENT")
            mCliName = sx_GetString("C_NAME")
            mC_CONTACT = sx_GetString("C_CONTACT")
            mC_SIN = sx_GetString("C_SIN")
            mC_ADDR_1 = sx_GetString("C_ADDR_1")
            mC_ADDR_2 = sx_GetString("C_ADDR_2")
            mC_CITY = sx_GetString("C_CITY")
            mC_POSTAL = sx_GetString("C_POSTAL")
            mC_PTL_NM = sx_GetString("C_PTL_NM")
            ' The client table is closed before the document files are opened, so only the copied
            ' field values carry over.
            sx_Close()
        Else
            sx_Close()
            MsgBox("Cliente não existe", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If mModulo = "PCFL80" Then
            ' Update Itens File
            XUSE(fPCFICL, "RW")
            sx_SetDeleted(-1)
            sx_SetOrder(sx_TagArea("PCFICL5"))
            sx_Seek(mNumber)
            While sx_GetString("I_NUMBER") = mNumber And sx_Eof() = 0
                ' A zero from sx_Rlock means the line is held elsewhere; the file is closed and
                ' the change stops, so the header and the log are not touched.
                If sx_Rlock(sx_RecNo()) = 0 Then
                    sx_Close()
                    MsgBox("Registo em uso noutro posto. Tente novamente.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                sx_PutString("I_CLIENT", mCliCode)
                sx_PutString("I_FLAG", "C")
                sx_Skip(1)
            End While
            sx_Close()

            ' Update Encomendas File
            XUSE(fPCFECL, "RW")
            ' The header is re-read by position and locked before its client and address fields
            ' are filled from the NORVALIA values read above.
            sx_Go(CType(mPointer1, Integer))
            If sx_Rlock(sx_RecNo()) = 0 Then
                sx_Close()
                MsgBox("Registo em uso noutro posto. Tente novamente.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            sx_PutString("E_CLIENT", mCliCode)
            sx_PutString("E_NAME", mCliName)
            sx_PutString("E_CONTACT", mC_CONTACT)
            sx_PutString("E_SIN", mC_SIN)
            sx_PutString("E_ADDR_1", mC_ADDR_1)
            sx_PutString("E_ADDR_2", mC_ADDR_2)
            sx_PutString("E_CITY", mC_CITY)
            sx_PutString("E_POSTAL", mC_POSTAL)
            sx_PutString("E_PTL_NM", mC_PTL_NM)
            sx_PutString("E_FLAG", "C")
            sx_Close()

            ' Write LOG
            xLog("ALTERADO", "ENCOMENDA CLIENTE", mNumber, mCliCode, mOldCliCode, "", "")

        ElseIf mModulo = "PCFK80" Then
            ' Update Itens File
            XUSE(fPCFITE, "RW")
            sx_SetDeleted(-1)
            sx_SetOrder(sx_TagArea("PCFITE1"))
            sx_Seek(mNumber)
            While sx_GetString("I_ORCAM") = mNumber And sx_Eof() = 0
                If sx_Rlock(sx_RecNo()) = 0 Then
                    sx_Close()
                    MsgBox("Registo em uso noutro posto. Tente novamente.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                sx_PutString("I_CLIENT", mCliCode)
                sx_PutString("I_FLAG", "C")
                sx_Skip(1)
            End While
            sx_Close()

            ' Update Orçamentos File
            XUSE(fPCFORC, "RW")
            sx_Go(CType(mPointer1, Integer))
            If sx_Rlock(sx_RecNo()) = 0 Then
                sx_Close()
                MsgBox("Registo em uso noutro posto. Tente novamente.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            ' Same copy as for orders, into the K_ fields of the quote header.
            sx_PutString("K_CLIENT", mCliCode)
            sx_PutString("K_NAME", mCliName)
            sx_PutString("K_CONTACT", mC_CONTACT)
            sx_PutString("K_SIN", mC_SIN)
            sx_PutString("K_ADDR_1", mC_ADDR_1)
            sx_PutString("K_ADDR_2", mC_ADDR_2)
            sx_PutString("K_CITY", mC_CITY)
            sx_PutString("K_POSTAL", mC_POSTAL)
            sx_PutString("K_PTL_NM", mC_PTL_NM)
            sx_PutString("K_FLAG", "C")
            sx_Close()

            ' Write LOG
            xLog("ALTERADO", "ORCAMENTO", mNumber, mCliCode, mOldCliCode, "", "")
        End If


        MsgBox("Código de Cliente alterado com sucesso", MsgBoxStyle.Information)
        ' Dispose closes the form after success; Cancel and Escape close it the same way without
        ' writing anything.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Restores the compact code layout and, if the text in the box is a client name, replaces it
    ''' with that client's code.
    ''' </summary>
    Public Function xPosCli()
        '''============================================================================
        ''' <summary> Position Client Pic </summary>
        '''============================================================================
        sCliCode.Width = mWid1
        sCliCode.Location = New Point(mLef1T, mTop)
        CliControl.Location = New Point(mLef1B, mTop)

        '''============================================================================
        ''' <summary> Use ExacCode to Re-Position and hide full description</summary>
        '''============================================================================
        Dim ExactCode As String = sCliCode.Text
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' Names are padded to the 35-character key of NORVALIA2. For example, "ANA" is followed by
        ' 32 spaces.
        sx_Seek(Mid(ExactCode + Space(35), 1, 35))
        If sx_Found() = -1 Then
            mCliCode = sx_GetString("C_CLIENT")
        Else
            ' When no name matches, the text is kept as it is, so a code typed or picked in
            ' compact mode passes through unchanged.
            mCliCode = ExactCode
        End If
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function

    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click

        '''============================================================================
        ''' <summary> Change Size of Combobox </summary>
        '''============================================================================
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            sCliCode.Location = New Point(mLef2T, mTop)
            CliControl.Location = New Point(mLef2B, mTop)
        Else
            xPosCli()
            ' xPosCli has already reset the width to mWid1, so the GotFocus handler triggered by
            ' this focus change finds nothing to do.
            Me.btnOK.Focus()
        End If

        ' Load Combo Box with Filtered Codes
        sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        ' The width is tested after the toggle, so the list is refilled for the new mode: codes in
        ' NORVALIA1 order when compact, names in NORVALIA2 order when wide.
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            End While
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()
    End Sub

    Private Sub btnOK_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.GotFocus
        '''============================================================================
        ''' <summary> Move controls back to Original position </summary>
        '''============================================================================
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    Private Sub PCFL26_Muda_Cliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        '''============================================================================
        ''' <summary> Call cancel routine when Pressing Escape </summary>
        '''============================================================================
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    Public Function xSetTooltips()
        ' Tooltip for the combo box explaining that the ? button switches to a search by client
        ' name.
        Dim mMsg As Object = "Introduza o número de Cliente para o qual pretende transferir a encomenda." + vbCrLf + _
                             "Se não souber qual o código de cliente, use o botão ? e depois faça uma" + vbCrLf + _
                             "pesquisa por nome de Cliente"
        ToolTip1.SetToolTip(sCliCode, mMsg)
    End Function
End Class
