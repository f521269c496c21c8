' Lets the user pick a client and then opens either a new-order or a new-quote header dialog,
' chosen by the shared mModulo value. The NORVALIA table is opened, used and closed inside each
' method. The combo sCliCode has two modes: a narrow one listing C_CLIENT codes and a wide one
' listing C_NAME names. Its current width doubles as the mode flag. A name picked in wide mode is
' turned back into a code by xPosCli before xGoToNovaEncomenda checks the code and hands it on
' through mCliCode.
Imports Apollo.ApolloAPI

Public Class PCFL11
    ''' <summary>
    ''' The combo and the CliControl button sit at the same height in both layouts, with an 8-pixel
    ''' gap. Narrow: 120+104=224, so the button goes at 232. Wide: 24+304=328, so the button goes at
    ''' 336.
    ''' </summary>
    Dim mTop As Integer = 88
    Dim mWid1 As Integer = 104
    Dim mLef1T As Integer = 120
    Dim mLef1B As Integer = 232
    Dim mWid2 As Integer = 304
    Dim mLef2T As Integer = 24
    Dim mLef2B As Integer = 336

    Private Sub PCFL11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set Tooltips

        xSetTooltips()


        ' Init

        sCliCode.Items.Clear()


        ' Load Clients

        XUSE(fNORVALIA, "SHARE")
        ' Fills the list with every client code in NORVALIA1 order, reading from the top to end of
        ' file.
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        sx_GoTop()
        Do While sx_Eof() = False
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop

        sx_Close()

        ' Any other mModulo value leaves the designer's heading unchanged.
        If mModulo = "PCFL80" Then
            UltraLabel1.Text = "Nova Encomenda para um Cliente"
        ElseIf mModulo = "PCFK80" Then
            UltraLabel1.Text = "Novo Orçamento para um Cliente"
        End If

        sCliCode.Focus()

    End Sub

    ''' <summary>
    ''' Restores the narrow layout and treats the current text as a client name to look up in the
    ''' NORVALIA2 order.
    ''' </summary>
    Function xPosCli() As Object

        ' Init

        sCliCode.Width = mWid1
        sCliCode.Location = New Drawing.Point(mLef1T, mTop)
        CliControl.Location = New Drawing.Point(mLef1B, mTop)


        ' Convert and Seek

        Dim mStr As String = sCliCode.Text
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' Pads or cuts the text to exactly 35 characters before seeking, so "Silva" is sent as
        ' "Silva" followed by 30 spaces.
        sx_Seek(Mid(mStr & Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()


        ' Update entry only, no need to disp

        sCliCode.Text = mCliCode
        sCliCode.Refresh()


    End Function

    ''' <summary>
    ''' Toggles the mode: narrow goes to wide, and wide resolves the name through xPosCli and moves
    ''' focus to OK.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click

        ' Init Form


        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            sCliCode.Location = New Drawing.Point(mLef2T, mTop)
            CliControl.Location = New Drawing.Point(mLef2B, mTop)
        Else
            xPosCli()
            btnOK.Focus()
        End If

        sCliCode.Items.Clear()

        ' Load Clients

        XUSE(fNORVALIA, "SHARE")

        ' The width is read after the toggle, so the list is reloaded to match the new mode.
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            Do While sx_Eof() = False
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            Do While sx_Eof() = False
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
        End If

        sx_Close()

    End Sub

    Private Sub btnOK_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.GotFocus
        ' Moving focus to OK while in wide mode turns a typed name into a code before OK's click
        ' handler reads the text.
        If sCliCode.Width = mWid2 Then xPosCli()
    End Sub

    Private Sub PCFL11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown


        ' Esc quits program 

        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
            Exit Sub
        End If

        ' Keys other than Escape are passed on to xSetKey.
        xSetKey(e.KeyCode)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Dispose()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        xGoToNovaEncomenda()

    End Sub

    Private Sub tbCliCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        ' Esc quits program 

        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
            Exit Sub
        End If

        ' Pick up <ENTER> keys

        If e.KeyCode = Keys.Enter Then
            xGoToNovaEncomenda()
        End If

    End Sub

    ''' <summary>
    ''' Rejects a blank entry, then seeks the code in NORVALIA1 order and stops with a message if no
    ''' record is found.
    ''' </summary>
    Function xGoToNovaEncomenda() As Object

        ' Testa se Cli aberto e em cliente vazio

        If Trim(sCliCode.Text) = "" Then
            MsgBox("Por favor, entre um Código de Cliente", MsgBoxStyle.Exclamation)
            Exit Function
        End If

        mCliCode = sCliCode.Text

        ' Procura Cliente Válido

        Dim mCliName
        If Trim(mCliCode) <> "" Then
            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_Seek(mCliCode)
            ' The table is closed in both branches before any message box appears or the function
            ' exits.
            If sx_Found() = True Then
                mCliName = sx_GetString("C_NAME")
                sx_Close()
            Else
                sx_Close()
                MsgBox("Cliente não existe", MsgBoxStyle.Exclamation)
                Exit Function
            End If
        Else
            mMsg = "Codº de Cliente é obrigatório"
            MsgBox(mMsg, MsgBoxStyle.Exclamation)
            Exit Function
        End If


        ' Fecha Form e Abre Nova Encomenda

        mCliCode = mCliCode
        Lasernet1.mCliName = mCliName
        ' The form is hidden, not disposed, while the modal dialog chosen by mModulo runs.
        Me.Hide()
        mPointer1 = 0

        If mModulo = "PCFL80" Then
            Dim pcfL21 As New pcfL21
            pcfL21.ShowDialog()
        ElseIf mModulo = "PCFK80" Then
            Dim PCFK21_OrcHdr_Add As New PCFK21_OrcHdr_Add
            PCFK21_OrcHdr_Add.ShowDialog()
        End If

    End Function

    Function xSetTooltips() As Object

        Dim mObj
        If mModulo = "PCFL80" Then
            ' If mModulo matches neither value, mObj stays Nothing, and concatenating it with &
            ' adds nothing to the text.
            mObj = "uma nova Encomenda."
        ElseIf mModulo = "PCFK80" Then
            mObj = "um novo Orçamento."
        End If

        Dim mToolTip As [Object] = "Introduza o código de Cliente para o qual pretende adicionar " & mObj & vbCrLf & _
                                   "Se não souber qual o código de cliente, use o botão ? e depois faça uma pesquisa" & vbCrLf & _
                                   "por nome de Cliente"

        ToolTip1.SetToolTip(sCliCode, mToolTip)

    End Function

    Private Sub btnNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNew.Click
        ' Opens NORVALIA_Novo modally, so this handler waits until that dialog is closed.
        Dim NORVALIA_Novo As New NORVALIA_Novo
        NORVALIA_Novo.ShowDialog()
    End Sub

End Class
