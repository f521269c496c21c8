' Finds the last product code that starts with a prefix the user types, shows it on the form and
' copies it to the clipboard. Pressing OK or Enter in the text box runs the lookup, and Cancel or
' Escape disposes the form. The lookup opens the table named by Lasernet1.fPCFPRO in shared mode
' and selects the PCFPRO1 tag. It then seeks the prefix, walks forward while the prefix matches,
' and closes the table.
Imports Apollo.ApolloAPI

Public Class PCFPRO_Last

    Private Sub PCFPRO_Last_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The result labels stay hidden until a lookup succeeds.
        lLastCode.Visible = False
        lCode.Visible = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        xFindLast()
    End Sub

    Function xFindLast()
        Dim msFamily, mnLen, mnLast, lnReturned, lcTmp

        msFamily = Trim(sFamily.Text)
        If Trim(msFamily) = "" Then
            MsgBox(Lasernet1.xLang("Tem de entrar um código", "You must enter a code", "Tiene de introducir un codigo", "???"), MsgBoxStyle.Exclamation)
            Return True
        End If

        mnLen = Len(Trim(msFamily))
        mnLast = ""
        lcTmp = LasernetX.XUSE(Lasernet1.fPCFPRO, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFPRO1"))

        ' Turning exact matching off lets the seek stop on the first key that begins with the
        ' prefix. It is turned back on right after the seek.
        Call sx_SetExact(False) ' SET EXACT OFF
        Call sx_Seek(msFamily)
        Call sx_SetExact(True)  'SET EXACT ON
        ' The last match in index order is kept. For example, prefix "AB" over AB01, AB02, AC01
        ' ends on AC01 and leaves AB02 in mnLast.
        Do While Mid(sx_GetString("P_PRODUCT"), 1, mnLen) = msFamily And Not sx_Eof()
            mnLast = sx_GetString("P_PRODUCT")
            Call sx_Skip(1)
        Loop

        Call sx_Close()

        ' If no key matched, mnLast is still "".
        If Len(Trim(mnLast)) = 0 Then
            MsgBox(Lasernet1.xLang("Não encontro essa família", "Family not Found", "Familia no existe", "???"), MsgBoxStyle.Exclamation)
        Else
            lLastCode.Visible = True
            lCode.Visible = True
            lLastCode.Text = Lasernet1.xLang("Ultimo código é", "Last code is", "Ultimo codigo es", "???")
            lCode.Text = Trim(mnLast)
            System.Windows.Forms.Clipboard.SetDataObject(mnLast)
        End If

        Return True

    End Function

    Private Sub sFamily_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles sFamily.KeyDown
        If e.KeyCode = Keys.Enter Then
            xFindLast()
        End If
    End Sub


    Private Sub PCFPRO_Last_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Only "p", "e" and "s" change the captions; any other code leaves them as they are.
    ''' </summary>
    Function set_prompts(ByVal mLang As String)
        If mLang = "p" Then
            Me.Text = "Lasernet 2000 - Ultimo Código"
            btnCancel.Text = "Cancela"
        ElseIf mLang = "e" Then
            Me.Text = "Lasernet 2000 - Last Code"
            btnCancel.Text = "Cancel"
        ElseIf mLang = "s" Then
            Me.Text = "Lasernet 2000 - Ultimo Codigo"
            btnCancel.Text = "Cancelar"
        End If

        Return True
    End Function

    Private Sub PCFPRO_Last_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        sFamily.Focus()
    End Sub
End Class
