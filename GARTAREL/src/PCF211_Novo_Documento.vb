' Asks for a supplier before a new document is entered. On load it sets the heading from the
' shared mFunction value and fills sForCode with the supplier codes from fPCFFOR. CliControl
' toggles sForCode between a narrow code list and a wide name list. Leaving the wide mode, by a
' second click or by focus reaching btnOK, seeks the chosen name and swaps it for its code. OK
' checks the code against the table, stores the code and the name in shared variables, hides this
' form and opens PCF210_FctHdr_Add modally.
Imports Apollo.ApolloAPI

Public Class PCF211_Novo_Documento
    ''' <summary>
    ''' Two layouts: mWid1 with mLef1T/mLef1B is the narrow code mode, and mWid2 with mLef2T/mLef2B
    ''' is the wide name mode. The handlers tell the mode apart only by comparing sForCode.Width
    ''' with these widths, so the two widths must stay different.
    ''' </summary>
    Dim mTop As Integer = 88
    Dim mWid1 As Integer = 104
    Dim mLef1T As Integer = 120 ' Label Top
    Dim mLef1B As Integer = 232 ' Button Top
    Dim mWid2 As Integer = 304
    Dim mLef2T As Integer = 24 ' Label Top
    Dim mLef2B As Integer = 336 ' Button Top

    Private Sub PCF211_Novo_Documento_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        xSetTooltips()
        Me.Text = "Lasernet 2000" & " - " & "Código de Fornecedor"
        ' A value not listed here leaves UltraLabel1 as it is, while "AddVD" blanks it.
        If mFunction = "AddInv" Then
            UltraLabel1.Text = "Nova Fatura"
        ElseIf mFunction = "AddGr" Then
            UltraLabel1.Text = "Nova Guia de Remessa"
        ElseIf mFunction = "AddNCDev" Then
            UltraLabel1.Text = "Nova Nota de Crédito (Devolução)"
        ElseIf mFunction = "AddNCAcerto" Then
            UltraLabel1.Text = "Nova Nota de Crédito (Acerto de Preços)"
        ElseIf mFunction = "AddProforma" Then
            UltraLabel1.Text = "Nova Fatura Proforma"
        ElseIf mFunction = "AddGT" Then
            UltraLabel1.Text = "Nova Guia de Transporte"
        ElseIf mFunction = "AddVD" Then
            UltraLabel1.Text = "" 'vazio para ir buscar no ciclo seguinte 
        End If
        ' carrega o código do fornecedor corrente na combobox
        sForCode.Items.Clear()
        xUse(fPCFFOR, "SHARE")
        ' The combo starts in narrow mode, so it is filled with codes in code order to match.
        sx_SetOrder(sx_TagArea("PCFFOR1")) 'área ordenada por código do fornecedor
        sx_GoTop()
        Do Until sx_Eof
            sForCode.Items.Add(sx_GetString("F_SUPPLIER"))
            sx_Skip(1)
        Loop
        sx_Close()
        sForCode.Focus()
    End Sub

    ''' <summary>
    ''' Restores the narrow layout, then seeks the combo text in name order. The text is padded or
    ''' cut to exactly 35 characters first, so "ABC" is sought as "ABC" plus 32 spaces. On no match
    ''' both mForCode and the combo text end up empty.
    ''' </summary>
    Function xPosCli()
        sForCode.Width = mWid1
        sForCode.Location = New System.Drawing.Point(mLef1T, mTop) 'label
        CliControl.Location = New System.Drawing.Point(mLef1B, mTop) 'campo-textbox
        'código
        Dim mNParam As String
        mNParam = sForCode.Text
        xUse(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR2"))
        sx_Seek(Mid(mNParam + Space(35), 1, 35))
        ' A match is reported as -1, which is why the test is against -1 rather than True or 1.
        If sx_Found() = -1 Then
            mForCode = sx_GetString("F_SUPPLIER")
        Else
            mForCode = ""
        End If
        sx_Close()
        sForCode.Text = mForCode
        sForCode.Refresh()
        Return Nothing
    End Function

    Private Sub CliControl_Click(sender As System.Object, e As System.EventArgs) Handles CliControl.Click
        ' The current width picks the mode: a narrow combo is widened for name search, and a wide
        ' one is converted back to a code.
        If sForCode.Width = mWid1 Then
            sForCode.Width = mWid2
            sForCode.Location = New System.Drawing.Point(mLef2T, mTop) 'label
            CliControl.Location = New System.Drawing.Point(mLef2B, mTop) 'campo-textbox
        Else
            xPosCli()
            ' xPosCli has already reset the width to mWid1, so the GotFocus handler this triggers
            ' does not repeat the lookup.
            btnOK.Focus() 'para sair da área de dados da Combobox
        End If

        ' carrega o código do fornecedor / nome do fornecedor corrente na combobox
        sForCode.Items.Clear()
        xUse(fPCFFOR, "SHARE")
        ' The list is refilled after the layout change, so the new width decides whether codes or
        ' names are listed.
        If sForCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFFOR1")) 'área ordenada por código do fornecedor
            sx_GoTop()
            Do Until sx_Eof
                sForCode.Items.Add(sx_GetString("F_SUPPLIER"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("PCFFOR2")) 'área ordenada por nome do fornecedor
            sx_GoTop()
            Do Until sx_Eof
                sForCode.Items.Add(sx_GetString("F_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()
    End Sub

    Private Sub btnOK_GotFocus(sender As System.Object, e As System.EventArgs) Handles btnOK.GotFocus
        ' Converts a name left in the wide combo into a code when focus reaches OK by Tab or
        ' click, so that xGoToNovoDocumento reads a code.
        If sForCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    Private Sub PCF211_Novo_Documento_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' termina o programa
            Me.Dispose()
            Exit Sub
        End If

        ' Every key except Escape is passed on to xSetKey.
        xSetKey(e.KeyCode)
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        xGoToNovoDocumento()
    End Sub

    Private Sub tbCliCode_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Escape Then
            ' termina o programa
            Me.Dispose()
            Exit Sub
        ElseIf e.KeyCode = Keys.Enter Then
            xGoToNovoDocumento()
        End If
    End Sub

    Function xGoToNovoDocumento()
        If Trim(sForCode.Text) = "" Then
            MsgBox("Por favor, entre um Código de Fornecedor", MsgBoxStyle.Exclamation)
            Exit Function
        End If

        mForCode = sForCode.Text
        If Trim(mForCode) <> "" Then

            xUse(fPCFFOR, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFOR1"))
            ' The code is sought exactly as typed, without the 35-character padding that xPosCli
            ' uses for names.
            sx_Seek(mForCode)
            If sx_Found() = -1 Then
                Dim mForName As Object = sx_GetString("F_NAME")
                sx_Close()
                '------------------------------------------
                mForCode = mForCode
                mCliName = mForName
                ' The form is hidden rather than disposed, so it still exists while the header
                ' dialog is open.
                Me.Hide()
                ' mForCode, mCliName and mPointer1 are all set before the header dialog is created
                ' and shown.
                mPointer1 = 0
                Dim oHdr As New PCF210_FctHdr_Add
                oHdr.ShowDialog()
            Else
                sx_Close()
                MsgBox("Fornecedor não existe", MsgBoxStyle.Exclamation)
            End If
        Else
            mMsg = xLang("Codº de Fornecedor é obrigatório", "Supplier code is mandatory", "Cod de Proovedor es necessario", "???")
            MsgBox(mMsg, MsgBoxStyle.Exclamation)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' The tooltip text is built in pieces, with vbCrLf line breaks, and is attached only to
    ''' sForCode.
    ''' </summary>
    Function xSetTooltips()
        Dim tip1 As New System.Windows.Forms.ToolTip
        'não traduzir
        Dim mT As Object = "um novo Documento."
        Dim mT35 As Object

        mT35 = "Introduza o número de Fornecedor para o qual pretende adicionar "
        mT35 = mT35 & mT & vbCrLf
        mT35 = mT35 & "Se não souber qual o código de Fornecedor, use o botão ? e depois faça uma pesquisa" & vbCrLf
        mT35 = mT35 & "por nome de Fornecedor"

        tip1.SetToolTip(sForCode, mT35)
        Return Nothing
    End Function

    Private Sub btnNew_Click(sender As System.Object, e As System.EventArgs) Handles btnNew.Click
        ' The supplier form is shown modally, and this handler does not reload the sForCode list
        ' afterwards.
        Dim oFor As New PCFFOR_Novo
        oFor.ShowDialog()
    End Sub
End Class
