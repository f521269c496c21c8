' Lets the user pick a client and then opens the collection form for that client. Client entries
' come from the NORVALIA table, which each routine opens shared and closes again after reading.
' The combo box width doubles as a mode flag: narrow (mWid1) lists codes through index NORVALIA1,
' and wide (mWid2) lists names through index NORVALIA2. Leaving wide mode, by the toggle button or
' by focusing OK, turns the chosen name back into its code before xGoToNovoDocumento validates it.
Imports Apollo.ApolloAPI
Public Class PCF511_Nova_Reconciliação

    ''' <summary>
    ''' In each mode the button sits 8 pixels right of the combo: narrow gives 120 + 104 + 8 = 232,
    ''' and wide gives 24 + 304 + 8 = 336.
    ''' </summary>
    Dim mTop As Integer = 88
    Dim mWid1 As Integer = 104
    Dim mLef1T As Integer = 120
    Dim mLef1B As Integer = 232
    Dim mWid2 As Integer = 304
    Dim mLef2T As Integer = 24
    Dim mLef2B As Integer = 336

    Private Sub PCF511_Nova_Reconciliação_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '********************************************
        '*          Tooltips para os pontos de ajudo
        '********************************************
        xSetTooltips()
        '********************************************
        '*        Inicializações fundamentais
        '********************************************
        Me.Text = "Lasernet 2000 - Código de Cliente"
        ' KeyPreview lets the form's KeyDown see keys first, so Escape closes the dialog from any
        ' control.
        Me.KeyPreview = True

        '********************************************
        '*        Ler ClienteS existentes
        '********************************************
        sCliCode.Items.Clear()
        ' The form starts in narrow mode, so the list holds client codes in NORVALIA1 order.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()
        sCliCode.Focus()
        Exit Sub

    End Sub

    ''' <summary>
    ''' Restores the narrow layout, then replaces the text, taken as a client name, with the code of
    ''' the record found through the name index.
    ''' </summary>
    Function xPosCli()
        sCliCode.Width = mWid1
        sCliCode.Location = New Point(mLef1T, mTop)
        CliControl.Location = New Point(mLef1B, mTop)
        Dim mCliTemp As String = sCliCode.Text
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' Pads or cuts the text to exactly 35 characters, so the seek key has a fixed length; for
        ' example, "SILVA" gains 30 trailing spaces.
        sx_Seek(Mid$(mCliTemp & Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function

    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        ' Width is tested here and again after the layout change, because the list reload below
        ' follows the new mode.
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            sCliCode.Location = New Point(mLef2T, mTop)
            CliControl.Location = New Point(mLef2B, mTop)
        Else
            ' Going back to narrow turns the picked name into its code first, then moves focus to
            ' OK.
            xPosCli()
            btnOK.Focus()
        End If
        sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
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

        ' When xPosCli runs here, the width becomes mWid1, so a later focus on OK does nothing.
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub
    Private Sub PCF511_Nova_Reconciliação_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        Else
            ' Every key other than Escape is passed to xSetKey.
            xSetKey(e.KeyCode)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Call xGoToNovoDocumento()
    End Sub

    ''' <summary>
    ''' Enter submits and Escape closes, matching the OK and Cancel buttons.
    ''' </summary>
    Private Sub tbCliCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Enter Then
            xGoToNovoDocumento()
        End If
    End Sub

    Function xGoToNovoDocumento()
        If Trim(sCliCode.Text) = "" Then
            MsgBox("Por favor, entre um Código de Cliente", MsgBoxStyle.Exclamation)
            Exit Function
        End If
        mCliCode = sCliCode.Text
        If Trim$(mCliCode) = "" Then
            mMsg = xLang("Codº de Cliente é obrigatório", "Client code is mandatory", "Cod de Cliente es necessario", "???")
            MsgBox(mMsg, MsgBoxStyle.Exclamation)
            Exit Function
        End If
        ' Code 99999999 is refused before any lookup.
        If mCliCode = "99999999" Then
            MsgBox("Cliente 99999999 não pode ser usado - reservado para Faturas/Recibo", MsgBoxStyle.Exclamation)
            Exit Function
        End If
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' An exact seek on the code index, where sx_Found decides between opening the form and
        ' showing the error.
        sx_Seek(mCliCode)
        If sx_Found = True Then
            Dim mCliNameFound As Object = sx_GetString("C_NAME")
            ' The record number and name are taken before the table is closed, and mPointer1 is
            ' reset, all ahead of opening the collection form.
            mPointerP2 = sx_RecNo()
            Call sx_Close()
            mCliCode = mCliCode
            mCliName = mCliNameFound
            ' This dialog is disposed once the collection form, opened as a modal window, closes (Mono).
            mPointer1 = 0
            Dim fPCF510 As New PCF510_Cobrança
            fPCF510.ShowDialog()
            Me.Dispose()
        Else
            sx_Close()
            MsgBox("Cliente não existe", MsgBoxStyle.Exclamation)
        End If
    End Function

    ''' <summary>
    ''' The tooltip text spans several lines by using CR LF pairs.
    ''' </summary>
    Function xSetTooltips()
        Dim TIP1 As ToolTip
        TIP1 = New ToolTip
        Dim ttLoose As String = "Introduza o número de Cliente para o qual pretende fazer o registo de cobrança" + Chr(13) + Chr(10) + "Se não souber qual o código de cliente, use o botão ? e depois faça uma pesquisa" + Chr(13) + Chr(10) + "por nome de Cliente"
        TIP1.SetToolTip(sCliCode, ttLoose)
    End Function
End Class
