' Holds the button and keyboard handlers for a header-editing form: xProtect locks the code, name
' and due-date fields and enables the exchange-rate field by currency. Print is gated on the
' form-level values mContrib, opMaster, opRent, mVend and mOper, which are set elsewhere, before
' it calls xPrintDoc.
Partial Public Class PCF212_FctHdr_Mod
    Inherits System.Windows.Forms.Form

    Function xProtect()
        sForCode.Enabled = False
        sForName.Enabled = False
        sVencDt.Enabled = False

        ' The exchange rate stays editable only for non-EUR currencies; "USD", for example,
        ' enables sCambio.
        If sMoeda.EditText = "EUR" Then
            sCambio.Enabled = False
        Else
            sCambio.Enabled = True
        End If
    End Function
    Private Sub PCF212_FctHdr_Mod_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' For this one mContrib value, printing needs opMaster "S" or mVend equal to mOper.
        If mContrib = "509991777" AndAlso opMaster <> "S" AndAlso mVend <> mOper Then
            mMsg = "Não pode imprimir este documento"
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Unlike the first check, this one trims both values, so padded but equal codes still
        ' pass.
        If ((opRent = "N") And (Trim(mVend) <> Trim(mOper))) Then
            mMsg = "O seu nível de autorização não lhe imprimir este documento"
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If
        mFormatoFatura = "9"
        xPrintDoc(mFormatoFatura, 1, False, False)
    End Sub

    Private Sub btnCliObs_Click_1(sender As Object, e As EventArgs) Handles btnCliObs.Click
        ' The dialog blocks until it closes, and its result is not read.
        Dim SearchBpt As New GARTAREL.PCFFOR_Ficha_Fornecedor
        SearchBpt.ShowDialog()
    End Sub
End Class
