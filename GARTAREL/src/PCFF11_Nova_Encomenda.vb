' Lets the user pick a supplier, then opens the order or quote header form for it. The supplier
' combo has two modes, told apart only by its width: narrow lists codes in PCFFOR1 order, and wide
' lists names in PCFFOR2 order. Switching back with the side button, or moving focus to OK while
' wide, runs xPosFor, which swaps the typed name for its code. xGoToNovaEncomenda checks that the
' code exists, sets mForCode and mCliName, hides this form and shows the dialog chosen by mModulo.
Imports Apollo.ApolloAPI

Public Class PCFF11_Nova_Encomenda
    ''' <summary>
    ''' Narrow mode is 104 wide at x 120, with the button at 232, just past 120+104=224. Wide mode
    ''' is 304 wide at x 24, with the button at 336, past 328. The width doubles as the mode flag,
    ''' so the two widths must differ.
    ''' </summary>
    Dim mTop As Integer = 88
    Dim mWid1 As Integer = 104
    Dim mLef1T As Integer = 120
    Dim mLef1B As Integer = 232
    Dim mWid2 As Integer = 304
    Dim mLef2T As Integer = 24
    Dim mLef2B As Integer = 336

    Private Sub PCFF11_Nova_Encomenda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ix As Integer

        '================================================================
        '== TOOLTIPS
        Call xSetTooltips()

        ' The form starts in narrow mode, so the list gets supplier codes.
        sForCode.Items.Clear()
        Call XUSE(fPCFFOR, "SHARE")
        ix = sx_TagArea("PCFFOR1")
        Call sx_SetOrder(ix)
        Call sx_GoTop()
        Do While sx_Eof() = 0
            sForCode.Items.Add(sx_GetString("F_SUPPLIER"))
            Call sx_Skip(1)
        Loop
        Call sx_Close()

        sForCode.Focus()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Function xPosFor()
        Dim mStr1 As String
        Dim ix As Integer

        ' Resets to narrow mode first, so callers that test the width afterwards see code mode.
        Me.sForCode.Width = mWid1

        Me.sForCode.Location = New System.Drawing.Point(mLef1T, mTop)
        Me.ForControl.Location = New System.Drawing.Point(mLef1B, mTop)

        mStr1 = sForCode.Text

        Call XUSE(fPCFFOR, "SHARE")
        ix = sx_TagArea("PCFFOR2")
        Call sx_SetOrder(ix)
        ' The text is padded with spaces and cut to exactly 35 characters before the seek; a
        ' 5-character name, for example, gets 30 trailing spaces.
        Call sx_Seek(Mid(mStr1 & Space(35), 1, 35))
        If sx_Found() = -1 Then
            mForCode = sx_GetString("F_SUPPLIER")
        Else
            ' With no exact name match the box is cleared, so OK then finds no code.
            mForCode = ""
        End If
        Call sx_Close()

        sForCode.Text = mForCode
        sForCode.Refresh()

    End Function

    Private Sub ForControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForControl.Click
        Dim ix As Integer

        ' In narrow mode the click widens the combo to the name list. In wide mode it resolves the
        ' typed name through xPosFor and goes back to codes.
        If sForCode.Width = mWid1 Then
            sForCode.Width = mWid2
            sForCode.Location = New System.Drawing.Point(mLef2T, mTop)
            ForControl.Location = New System.Drawing.Point(mLef2B, mTop)
        Else
            Call xPosFor()
            btnOK.Focus()
        End If

        sForCode.Items.Clear()

        Call XUSE(fPCFFOR, "SHARE")


        ' The width is tested again after the toggle, so the list is reloaded to match the new
        ' mode.
        If sForCode.Width = mWid1 Then

            ix = sx_TagArea("PCFFOR1")
            Call sx_SetOrder(ix)
            Call sx_GoTop()
            Do While sx_Eof() = 0
                sForCode.Items.Add(sx_GetString("F_SUPPLIER"))
                Call sx_Skip(1)
            Loop

        Else

            ix = sx_TagArea("PCFFOR2")
            Call sx_SetOrder(ix)
            Call sx_GoTop()
            Do While sx_Eof() = 0
                sForCode.Items.Add(sx_GetString("F_NAME"))
                Call sx_Skip(1)
            Loop

        End If

        Call sx_Close()

    End Sub

    Private Sub btnOK_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.GotFocus
        ' Leaving the name list for OK turns the chosen name into its code before validation.
        If sForCode.Width = mWid2 Then
            Call xPosFor()
        End If
    End Sub

    Private Sub PCFF11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        Else
            Call xSetKey(e.KeyCode)
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Call xGoToNovaEncomenda()
    End Sub

    Private Sub tbCliCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Enter Then
            Call xGoToNovaEncomenda()
        End If
    End Sub

    Function xGoToNovaEncomenda()
        Dim ix As Integer
        Dim xCliName As Object

        If Trim(Me.sForCode.Text) = "" Then
            MsgBox("Por favor, entre um Código de Fornecedor", vbExclamation)
            Exit Function
        End If

        mForCode = Me.sForCode.Text

        If Trim(mForCode) = "" Then
            mMsg = "Codº de Fornecedor é obrigatório"
            MsgBox(mMsg, vbExclamation)
            Exit Function
        End If

        Call XUSE(fPCFFOR, "SHARE")
        ix = sx_TagArea("PCFFOR1")
        Call sx_SetOrder(ix)
        ' Here the text is sought as a code, without padding. The table is closed on both branches
        ' before any message or exit.
        Call sx_Seek(mForCode)
        If sx_Found() = -1 Then
            xCliName = sx_GetString("F_NAME")
            Call sx_Close()
        Else
            Call sx_Close()
            MsgBox("Fornecedor não existe", vbExclamation)
            Exit Function
        End If

        mForCode = mForCode
        mCliName = xCliName

        ' The form is hidden, not disposed, and the header form is shown as a modal dialog, so
        ' this form stays alive until that dialog closes.
        Me.Hide()

        mPointer1 = 0

        ' Any other mModulo value opens nothing and leaves this form hidden.
        If mModulo = "PCFF80" Then
            With New PCFF21_EncHdr_Add
                .ShowDialog()
            End With

        ElseIf mModulo = "PCFK80" Then
            With New PCFK21_OrcHdr_Add
                .ShowDialog()
            End With

        End If

    End Function

    Function xSetTooltips()
        Dim rModulo As Object
        Dim str1 As Object

        ' For any module other than PCFF80, rModulo stays Nothing and joins as an empty string, so
        ' the first tooltip line ends right after "adicionar".
        If mModulo = "PCFF80" Then
            rModulo = "uma nova Encomenda."
        End If

        str1 = "Introduza o número de Fornecedor para o qual pretende adicionar " & rModulo & vbCrLf & _
        "Se não souber qual o código de fornecedor, use o botão ? e depois faça uma pesquisa" & vbCrLf & _
        "por nome de Fornecedor"

        ToolTip1.SetToolTip(Me.sForCode, str1)

    End Function

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        With New PCFFOR_Novo
            .ShowDialog()
        End With
    End Sub
End Class
