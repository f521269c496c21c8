' Builds Visual Basic source lines from the field list of a DBF table and puts them on the
' clipboard for pasting into other code. The shared mFicheiro names the table without its
' extension: sSelect_Click sets it from a file dialog, and the load handler shows it. Each of the
' three button handlers opens that table with LasernetX.XUSE in SHARE mode and walks fields 1 to
' sx_FieldCount, emitting one line per field. It then swaps the quote characters, copies the text,
' calls sx_Close and disposes the form, so one form instance produces one snippet.
Imports Apollo.ApolloAPI

Public Class Teste_01_Gera_Codigo

    ''' <summary>
    ''' Holds the generated control or variable name for the current field and is overwritten on
    ''' each loop pass.
    ''' </summary>
    Private mCampo As String
    ''' <summary>
    ''' Field number passed to the sx_ calls, kept at class level and counted from 1 up to
    ''' sx_FieldCount.
    ''' </summary>
    Private mCamp As Integer

    Private Sub Teste_01_Gera_Codigo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Defaults to generating code for screen controls (s prefix, .text suffix) rather than m
        ' variables.
        sEcran.Checked = True
        sFiles.Text = mFicheiro
    End Sub

    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click
        Dim mResultado, mNome, mTipo, mBuffer

        ' Only the text box is checked; the table actually opened is the one named by mFicheiro.
        If Trim(sFiles.Text) = "" Then
            MsgBox("Falta definir o Ficheiro", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        LasernetX.XUSE(mFicheiro, "SHARE")
        mResultado = ""
        For mCamp = 1 To sx_FieldCount()
            mNome = Trim(sx_FieldName(mCamp))
            mTipo = sx_FieldType(mCamp)
            sx_FieldWidth(mCamp)
            sx_FieldDecimals(mCamp)
            mBuffer = ""

            If sEcran.Checked = True Then
                ' The name is built from "s", the field's third character, characters 4 to 11
                ' lowercased, and ".text". For example, CL_NOME gives s_nome.text, and removing
                ' underscores leaves snome.text.
                mCampo = "s" & Mid(mNome, 3, 1) & LCase(Mid(mNome, 4, 8)) & ".text"
                mCampo = Replace(mCampo, "_", "")
                ' Only types C, N and D produce a line; any other type leaves mBuffer empty, and
                ' it is skipped when joining.
                If mTipo = "C" Then
                    mBuffer = "sx_PutString('" & mNome & "', " & mCampo & ")"
                ElseIf mTipo = "N" Then
                    mBuffer = "sx_PutDouble('" & mNome & "', " & mCampo & ")"
                ElseIf mTipo = "D" Then
                    mBuffer = "sx_PutDateString('" & mNome & "', " & mCampo & ")"

                End If
            Else
                mCampo = "m" & Mid(mNome, 3, 1) & LCase(Mid(mNome, 4, 8))
                mCampo = Replace(mCampo, "_", "")
                If mTipo = "C" Then
                    mBuffer = "sx_PutString('" & mNome & "', " & mCampo & ")"
                ElseIf mTipo = "N" Then
                    mBuffer = "sx_PutDouble('" & mNome & "', " & mCampo & ")"
                ElseIf mTipo = "D" Then
                    mBuffer = "sx_PutDateString('" & mNome & "', " & mCampo & ")"

                End If
            End If
            ' The first non-empty buffer starts the text and later ones are joined with CR LF, so
            ' skipped fields leave no blank lines.
            If Trim(mResultado) = "" Then
                mResultado = mBuffer
            ElseIf mBuffer <> "" Then
                mResultado = mResultado & vbCrLf & mBuffer
            End If
        Next
        ' This swaps single and double quotes through the > placeholder. So
        ' sx_PutString('CL_NOME', snome.text) becomes sx_PutString("CL_NOME", snome.text), a
        ' proper VB string literal.
        mResultado = Replace(mResultado, Chr(34), ">")
        mResultado = Replace(mResultado, "'", Chr(34))
        mResultado = Replace(mResultado, ">", "'")

        Clipboard.SetDataObject(mResultado)
        sx_Close()
        MsgBox("Memorizou instruções para escrever o registo")
        ' Closes the form after one snippet; the table was already closed by sx_Close.
        Me.Dispose()

    End Sub

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Dim mResultado, mNome, mTipo, mBuffer

        If Trim(sFiles.Text) = "" Then
            MsgBox("Falta definir o Ficheiro", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        LasernetX.XUSE(mFicheiro, "SHARE")
        mResultado = ""
        For mCamp = 1 To sx_FieldCount()
            mNome = Trim(sx_FieldName(mCamp))
            mTipo = sx_FieldType(mCamp)
            sx_FieldWidth(mCamp)
            sx_FieldDecimals(mCamp)
            mBuffer = ""
            If sEcran.Checked = True Then
                ' Unlike the write handler, the third character is uppercased here, so a field
                ' clnome gives sNome.text.
                mCampo = "s" & UCase(Mid(mNome, 3, 1)) & LCase(Mid(mNome, 4, 8)) & ".text"
                mCampo = Replace(mCampo, "_", "")
                If mTipo = "C" Then
                    mBuffer = mCampo & " = sx_GetString('" & mNome & "')"
                ElseIf mTipo = "N" Then
                    mBuffer = mCampo & " = sx_GetDouble('" & mNome & "')"
                ElseIf mTipo = "D" Then
                    mBuffer = mCampo & " = sx_GetDatestring('" & mNome & "')"

                End If
            Else
                mCampo = "m" & UCase(Mid(mNome, 3, 1)) & LCase(Mid(mNome, 4, 8))
                mCampo = Replace(mCampo, "_", "")
                If mTipo = "C" Then
                    mBuffer = mCampo & " = sx_GetString('" & mNome & "')"
                ElseIf mTipo = "N" Then
                    mBuffer = mCampo & " = sx_GetDouble('" & mNome & "')"
                ElseIf mTipo = "D" Then
                    mBuffer = mCampo & " = sx_GetDatestring('" & mNome & "')"

                End If
            End If
            If Trim(mResultado) = "" Then
                mResultado = mBuffer
            ElseIf mBuffer <> "" Then
                mResultado = mResultado & vbCrLf & mBuffer
            End If
        Next
        mResultado = Replace(mResultado, Chr(34), ">")
        mResultado = Replace(mResultado, "'", Chr(34))
        mResultado = Replace(mResultado, ">", "'")

        ' The result is empty only when no field has type C, N or D; then nothing is copied and
        ' the failure message is shown.
        If mResultado <> "" Then
            Clipboard.SetDataObject(mResultado)
            sx_Close()
            MsgBox("Memorizou instruções para ler um registo do ficheiro")
        Else
            sx_Close()
            MsgBox("Não efectuou a operação")
        End If
        Me.Dispose()

    End Sub

    Private Sub sSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSelect.Click
        Dim opff As New OpenFileDialog()
        Dim rev
        opff.FileName = "*.dbf"
        opff.InitialDirectory = mPath1
        If opff.ShowDialog = Windows.Forms.DialogResult.OK Then
            sFiles.Text = opff.FileName
            rev = Len(Trim(sFiles.Text))
            ' Drops the last four characters, the .dbf extension, so C:\dados\cli.dbf is stored in
            ' mFicheiro as C:\dados\cli.
            mFicheiro = Mid(sFiles.Text, 1, rev - 4)
        End If
    End Sub
    Private Sub btnStru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStru.Click
        Dim mResultado, mCriate1, mCriate2, mCriate3, mCriate4, mBuffer

        If Trim(sFiles.Text) = "" Then
            MsgBox("Falta definir o Ficheiro", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        LasernetX.XUSE(mFicheiro, "SHARE")
        mResultado = ""
        For mCamp = 1 To sx_FieldCount()
            mCriate1 = Trim(sx_FieldName(mCamp))
            mCriate2 = sx_FieldType(mCamp)
            mCriate3 = sx_FieldWidth(mCamp)
            mCriate4 = sx_FieldDecimals(mCamp)
            ' Every field yields a line here, so there is no empty-buffer check. For example, a
            ' numeric field VALOR of width 10 with 2 decimals gives sx_CreateField('VALOR', 'N',
            ' 10,2) before the quote swap.
            mBuffer = "sx_CreateField('" & mCriate1 & "', '" & mCriate2 & "', " & CStr(mCriate3) & "," & CStr(mCriate4) & ")"
            If Trim(mResultado) = "" Then
                mResultado = mBuffer
            Else
                mResultado = mResultado & vbCrLf & mBuffer
            End If
        Next
        ' The same quote swap as the other handlers turns the quoted name and type into
        ' double-quoted literals.
        mResultado = Replace(mResultado, Chr(34), ">")
        mResultado = Replace(mResultado, "'", Chr(34))
        mResultado = Replace(mResultado, ">", "'")

        Clipboard.SetDataObject(mResultado)
        sx_Close()
        MsgBox("Memorizou instruções para criar a estrutura do Ficheiro")
        Me.Dispose()

    End Sub
End Class
