' Asks which client a new document is for, then passes control to the pcf110 form. On load, the
' heading is chosen from the shared mFunction value and a combo is filled with client codes from
' the NORVALIA table. The question-mark button switches the combo to a wider list of client names.
' Leaving that mode, by the button or by focusing OK, turns the chosen name back into a code. OK
' checks that the code exists, stores it and the name in the shared mCliCode and mCliName, resets
' mPointer1 and opens pcf110 modally before closing this form.
Imports Apollo.ApolloAPI

Public Class PCF111

    'Variables usadas para posição da textbox e botão

    Dim mTop As Integer = 88, mWid1 As Integer = 104, mLef1T As Integer = 120, mLef1B As Integer = 232, mWid2 As Integer = 304, mLef2T As Integer = 24, mLef2B As Integer = 336

    Private Sub PCF111_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call xSetTooltips()

        Me.Text = "Lasernet 2000 - Código de Cliente"

        ' An unlisted mFunction leaves the label's existing text, and AddVD blanks it.
        If mFunction = "AddInv" Then
            UltraLabel1.Text = "Nova Fatura"
        ElseIf mFunction = "AddGr" Then
            Me.UltraLabel1.Text = "Nova Guia de Remessa"
        ElseIf mFunction = "AddNCDev" Then
            Me.UltraLabel1.Text = "Nova Nota de Crédito (Devolução)"
        ElseIf mFunction = "AddNCAcerto" Then
            Me.UltraLabel1.Text = "Nova Nota de Crédito (Acerto de Preços)"
        ElseIf mFunction = "AddProforma" Then
            Me.UltraLabel1.Text = "Nova Fatura Proforma"
        ElseIf mFunction = "AddGT" Then
            Me.UltraLabel1.Text = "Nova Guia de Transporte"
        ElseIf mFunction = "AddVD" Then
            Me.UltraLabel1.Text = ""
        End If

        sCliCode.Items.Clear()


        ' Every table access here opens NORVALIA with XUSE, sets an index order and ends with
        ' sx_Close.
        Call LasernetX.XUSE(fNORVALIA, "SHARE")

        ' Loads every client code in NORVALIA1 order so the user can pick or type one.
        Call sx_SetOrder(sx_TagArea("NORVALIA1"))
        Call sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            Call sx_Skip(1)
        End While

        Call sx_Close()

        sCliCode.Focus()
    End Sub

    ''' <summary>
    ''' Restores the narrow layout, looks up the typed name in NORVALIA2 and writes that record's
    ''' C_CLIENT into both mCliCode and the combo.
    ''' </summary>
    Public Function xPosCli()

        Dim mScanF As String

        sCliCode.Width = mWid1
        sCliCode.Location = New Point(mLef1T, mTop)
        CliControl.Location = New Point(mLef1B, mTop)

        mScanF = sCliCode.Text

        Call LasernetX.XUSE(fNORVALIA, "SHARE")

        Call sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' The seek key is always exactly 35 characters: "Silva" gets 30 trailing spaces, and a
        ' 40-character name is cut to its first 35.
        Call sx_Seek(Mid$(mScanF & Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        Call sx_Close()

        sCliCode.Text = mCliCode
        sCliCode.Refresh()

    End Function

    Private Sub CliControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CliControl.Click

        ' The first click widens the combo to name mode; a second click resolves the chosen name
        ' to a code and moves focus to OK.
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            sCliCode.Location = New Point(mLef2T, mTop)
            CliControl.Location = New Point(mLef2B, mTop)
        Else
            xPosCli()
            btnOK.Focus()
        End If

        sCliCode.Items.Clear()

        Call LasernetX.XUSE(fNORVALIA, "SHARE")

        ' The width has already been toggled here, so it picks which list to load: codes in
        ' NORVALIA1 order or names in NORVALIA2 order.
        If (sCliCode.Width = mWid1) Then
            Call sx_SetOrder(sx_TagArea("NORVALIA1"))
            Call sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                Call sx_Skip(1)
            End While
        Else
            Call sx_SetOrder(sx_TagArea("NORVALIA2"))
            Call sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                Call sx_Skip(1)
            End While
        End If
        Call sx_Close()

    End Sub

    Private Sub btnOK_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.GotFocus

        ' Moving to OK while still in name mode resolves the name first, so xGoToNovoDocumento
        ' receives a code rather than a name.
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If

    End Sub

    Private Sub PCF111_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Escape closes the form, and all other keys are passed to xSetKey.
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        Else
            Call xSetKey(e.KeyCode)
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Call xGoToNovoDocumento()
    End Sub

    Private Sub tbCliCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Enter Then
            Call xGoToNovoDocumento()
        End If

    End Sub

    Public Function xGoToNovoDocumento()

        Dim mName As Object

        If Trim(sCliCode.Text) = "" Then
            MsgBox("Por favor, entre um Código de Cliente", MsgBoxStyle.Exclamation)
            Exit Function
        End If


        mCliCode = sCliCode.Text

        If Trim(mCliCode) = "" Then
            mMsg = xLang("Codº de Cliente é obrigatório", "Client code is mandatory", "Cod de Cliente es necessario", "???")
            MsgBox(mMsg, MsgBoxStyle.Exclamation)
            Exit Function

        End If

        Call LasernetX.XUSE(fNORVALIA, "SHARE")
        Call sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' The code is sought exactly as typed, in NORVALIA1 order, and the table is closed on both
        ' branches before any message box.
        Call sx_Seek(mCliCode)

        If sx_Found() = True Then

            mName = sx_GetString("C_NAME")

            Call sx_Close()
        Else

            Call sx_Close()
            MsgBox("Cliente não existe", MsgBoxStyle.Exclamation)
            Exit Function
        End If

        mCliCode = mCliCode

        mCliName = mName


        mPointer1 = 0

        'Function Add da PCF110
        Dim newClient As GARTAREL.pcf110
        newClient = New GARTAREL.pcf110()
        ' pcf110 is shown modally, so this form is disposed only after it closes.
        newClient.ShowDialog()
        Me.Dispose()


    End Function

    Public Function xSetTooltips()

        Dim newToolTip As New System.Windows.Forms.ToolTip()

        Dim mMsg As Object

        mMsg = "um novo Documento."

        ' The three-line tooltip explains the ? button for searching by client name.
        mMsg = "Introduza o número de Cliente para o qual pretende adicionar " & mMsg & vbCrLf
        mMsg = mMsg & "Se não souber qual o código de cliente, use o botão ? e depois faça uma pesquisa" & vbCrLf
        mMsg = mMsg & "por nome de Cliente"
        newToolTip.SetToolTip(sCliCode, mMsg)

    End Function

    Private Sub btnNew_Click(sender As System.Object, e As System.EventArgs) Handles btnNew.Click
        Dim newNORVALIA_Novo As NORVALIA_Novo
        newNORVALIA_Novo = New NORVALIA_Novo
        newNORVALIA_Novo.ShowDialog()
    End Sub
End Class
