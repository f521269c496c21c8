' Lets the user pick a client code, or a supplier code when mModulo is "PCF280", and then
' positions the calling module's table on that party's records. The combo box has two modes, told
' apart only by its width: narrow lists codes and wide lists names. CliControl switches between
' the modes and refills the list. Leaving wide mode, through CliControl or when btnOK gets focus,
' runs xPosCli to turn the chosen name back into a code. OK or Enter runs xGoToNovaEncomenda,
' which stores the code, seeks the module's table, sets mPointer and mSeq for the caller and
' disposes the form.
Option Strict Off
Option Explicit On

Imports Apollo.ApolloAPI

Public Class PCFL85_Pesquisa_Cliente

    ''' <summary>
    ''' Layout values. Narrow (code) mode puts a 104-wide combo at x=120 and the button at 232
    ''' (120+104+8). Wide (name) mode puts a 304-wide combo at x=24 and the button at 336
    ''' (24+304+8). The widths also serve as the mode flag, so mWid1 and mWid2 must stay different.
    ''' </summary>
    Dim mTop As Integer = 88
    Dim mWid1 As Integer = 104
    Dim mLef1T As Integer = 120
    Dim mLef1B As Integer = 232
    Dim mWid2 As Integer = 304
    Dim mLef2T As Integer = 24
    Dim mLef2B As Integer = 336


    ''' <summary>
    ''' Starts in code mode, filling the combo with every code read from top to Eof in the order of
    ''' the tag-1 index.
    ''' </summary>
    Private Sub PCFL85_Pesquisa_Cliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xSetTooltips()
        sCliCode.Items.Clear()
        ' "PCF280" reads suppliers from PCFFOR; every other module reads clients from NORVALIA.
        If mModulo = "PCF280" Then
            XUSE(fPCFFOR, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFOR1"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("F_SUPPLIER"))
                sx_Skip(1)
            End While
            Me.Text = "Encontra Fornecedor"
        Else
            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            End While
            Me.Text = "Encontra Cliente"
        End If
        ' A single close is enough because only one table was opened in either branch.
        sx_Close()
        Me.UltraLabel1.Text = Me.Text
    End Sub
    ''' <summary>
    ''' Returns to narrow mode and converts the text chosen in name mode to a code by seeking the
    ''' tag-2 (name) index. It writes the code both to the combo and to mForCode or mCliCode.
    ''' </summary>
    Function xPosCli()
        sCliCode.Width = mWid1
        sCliCode.Location = New System.Drawing.Point(mLef1T, mTop)
        CliControl.Location = New System.Drawing.Point(mLef1B, mTop)
        Dim sCode As String = sCliCode.Text
        If mModulo = "PCF280" Then
            XUSE(fPCFFOR, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFOR2"))
            ' The seek key is padded or cut to exactly 35 characters, e.g. "SILVA" plus 30 spaces.
            sx_Seek(Mid(sCode & Space(35), 1, 35))
            mForCode = sx_GetString("F_SUPPLIER")
            sCliCode.Text = mForCode
        Else
            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_Seek(Mid(sCode & Space(35), 1, 35))
            mCliCode = sx_GetString("C_CLIENT")
            sCliCode.Text = mCliCode
        End If
        sx_Close()
        sCliCode.Refresh()
    End Function
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        ' The current width decides the direction of the toggle: narrow goes to wide, and wide is
        ' resolved back to narrow.
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            sCliCode.Location = New System.Drawing.Point(mLef2T, mTop)
            CliControl.Location = New System.Drawing.Point(mLef2B, mTop)
        Else
            ' Resolves before moving focus. When btnOK then gets focus, the width is already
            ' mWid1, so its GotFocus handler does not call xPosCli again.
            xPosCli()
            btnOK.Focus()
        End If
        ' Rebuilds the list after the layout change so that it matches the new width: codes from
        ' tag 1 when narrow, names from tag 2 when wide.
        sCliCode.Items.Clear()
        If mModulo = "PCF280" Then
            XUSE(fPCFFOR, "SHARE")
            If sCliCode.Width = mWid1 Then
                sx_SetOrder(sx_TagArea("PCFFOR1"))
                sx_GoTop()
                While sx_Eof() = 0
                    sCliCode.Items.Add(sx_GetString("F_SUPPLIER"))
                    sx_Skip(1)
                End While
            Else
                sx_SetOrder(sx_TagArea("PCFFOR2"))
                sx_GoTop()
                While sx_Eof() = 0
                    sCliCode.Items.Add(sx_GetString("F_NAME"))
                    sx_Skip(1)
                End While
            End If
        Else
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
        End If
        sx_Close()
    End Sub
    Private Sub btnOK_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.GotFocus
        'The whole idea of this event is to support the existence of both UltraCombo Buttons (CliControl) and (btnOK) 
        'This in order to, when own code is provided, to inforce code synchronizattion beteen there two buttons
        If sCliCode.Width = mWid2 Then
            ' GotFocus fires before Click, so if the user goes straight to OK from name mode, the
            ' name is turned into a code before xGoToNovaEncomenda reads it.
            xPosCli()
        End If
    End Sub
    Private Sub PCFL85_Pesquisa_Cliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Closes the form without running the lookup.
            Me.Dispose()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        xGoToNovaEncomenda()
    End Sub

    ''' <summary>
    ''' Same keys as the form itself: Escape closes and Enter acts as OK.
    ''' </summary>
    Private Sub tbCliCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Enter Then
            xGoToNovaEncomenda()
        End If
    End Sub

    ''' <summary>
    ''' Validates the code, stores it in the global for the module, and for the listed modules sets
    ''' mPointer to a record of that client or supplier and mSeq to 3 before closing.
    ''' </summary>
    Function xGoToNovaEncomenda()
        ' Blank input only shows a warning; the form stays open so the user can type again.
        If Trim(sCliCode.Text) = "" Then
            If mModulo = "PCF280" Then
                mMsg = "Por favor, entre um Código de Fornecedor"
            Else
                mMsg = "Por favor, entre um Código de Cliente"
            End If
            MsgBox(mMsg, MsgBoxStyle.Exclamation)
            Exit Function
        Else

            ' The code is stored before the table check, so it stays set even when the lookup
            ' below reports that the party does not exist.
            If mModulo = "PCF280" Then
                mForCode = sCliCode.Text
            Else
                mCliCode = sCliCode.Text
            End If

            Dim i
            ' Every module branch follows the same steps, with its own table, index tag and key
            ' field.
            If mModulo = "PCFL80" Then
                XUSE(fPCFECL, "SHARE")
                sx_SetOrder(sx_TagArea("PCFECL5"))
                sx_IndexFlip()
                ' Only the first 8 characters of the code are used as the seek key.
                sx_Seek(Mid(sCliCode.Text, 1, 8))
                If Not sx_Eof() Then
                    i = 0
                    ' The loop stops on the first of three conditions: the key field no longer
                    ' matches, 26 records have been counted, or sx_Bof is nonzero. mPointer keeps
                    ' the record number of the last record visited. For example, with 3 matches it
                    ' holds the third; with 30 matches it holds the 26th.
                    While Mid(sCliCode.Text, 1, 8) = sx_GetString("E_CLIENT") And i < 26 And sx_Bof() = 0
                        i = i + 1
                        mPointer = sx_RecNo()
                        sx_Skip(1)
                    End While
                    ' mSeq is set to 3 only after a successful seek.
                    mSeq = 3
                    sx_Close()
                Else
                    sx_Close()
                    MsgBox(xLang("Cliente não existe", "Client does not exist", "Cliente no existe", "???"), MsgBoxStyle.Exclamation)
                    Exit Function
                End If
            ElseIf mModulo = "PCFK80" Then
                XUSE(fPCFORC, "SHARE")
                sx_SetOrder(sx_TagArea("PCFORC2"))
                sx_IndexFlip()
                sx_Seek(Mid(sCliCode.Text, 1, 8))
                If Not sx_Eof() Then
                    i = 0
                    While Mid(sCliCode.Text, 1, 8) = sx_GetString("K_CLIENT") And i < 26 And sx_Bof() = 0
                        i = i + 1
                        mPointer = sx_RecNo()
                        sx_Skip(1)
                    End While
                    mSeq = 3
                    sx_Close()
                Else
                    sx_Close()
                    MsgBox(xLang("Cliente não existe", "Client does not exist", "Cliente no existe", "???"), MsgBoxStyle.Exclamation)
                    Exit Function
                End If
            ElseIf mModulo = "PCF180" Then
                XUSE(fPCFFCT, "SHARE")
                sx_SetOrder(sx_TagArea("PCFFCT2"))
                sx_IndexFlip()
                sx_Seek(Mid(sCliCode.Text, 1, 8))
                If Not sx_Eof() Then
                    i = 0
                    While Mid(sCliCode.Text, 1, 8) = sx_GetString("F_CLIENT") And i < 26 And sx_Bof() = 0
                        i = i + 1
                        mPointer = sx_RecNo()
                        sx_Skip(1)
                    End While
                    mSeq = 3
                    sx_Close()
                Else
                    sx_Close()
                    MsgBox(xLang("Cliente não existe", "Client does not exist", "Cliente no existe", "???"), MsgBoxStyle.Exclamation)
                    Exit Function
                End If
            ElseIf mModulo = "PCF580" Then
                XUSE(fPCFREC, "SHARE")
                sx_SetOrder(sx_TagArea("PCFREC1"))
                sx_IndexFlip()
                sx_Seek(Mid(sCliCode.Text, 1, 8))
                If Not sx_Eof() Then
                    i = 0
                    While Mid(sCliCode.Text, 1, 8) = sx_GetString("R_CLIENT") And i < 26 And sx_Bof() = 0
                        i = i + 1
                        mPointer = sx_RecNo()
                        sx_Skip(1)
                    End While
                    mSeq = 3
                    sx_Close()
                Else
                    sx_Close()
                    MsgBox(xLang("Cliente não existe", "Client does not exist", "Cliente no existe", "???"), MsgBoxStyle.Exclamation)
                    Exit Function
                End If
            ElseIf mModulo = "PCF280" Then
                XUSE(fPCFENT, "SHARE")
                sx_SetOrder(sx_TagArea("PCFENT2"))
                sx_IndexFlip()
                sx_Seek(Mid(sCliCode.Text, 1, 8))
                If Not sx_Eof() Then
                    i = 0
                    While Mid(sCliCode.Text, 1, 8) = sx_GetString("F_CLIENT") And i < 26 And sx_Bof() = 0
                        i = i + 1
                        mPointer = sx_RecNo()
                        sx_Skip(1)
                    End While
                    mSeq = 3
                    sx_Close()
                Else
                    sx_Close()
                    MsgBox(xLang("Fornecedor não existe", "Supplier does not exist", "Provedor no existe", "???"), MsgBoxStyle.Exclamation)
                    Exit Function
                End If
            ElseIf mModulo = "PCFS80" Then
                MsgBox("Pesquisa por Data em " & mModulo & " ainda não está implementado")
            End If

        End If
        ' Every path reaches this line except the blank-input and not-found exits.
        Me.Dispose()
    End Function
    ''' <summary>
    ''' The tooltip tells the user to use the "?" button to search by name when the code is unknown.
    ''' </summary>
    Function xSetTooltips()
        Dim tTip As String
        tTip = "Introduza o código que pretende encontrar." & vbCrLf & _
                 "Se não souber qual o código, use o botão ?" & vbCrLf & _
                 "e faça uma pesquisa por nome."
        ToolTip1.SetToolTip(sCliCode, tTip)
    End Function

    Private Sub PCFL85_Pesquisa_Cliente_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Puts the cursor in the combo each time the form is activated.
        sCliCode.Focus()
    End Sub

End Class
