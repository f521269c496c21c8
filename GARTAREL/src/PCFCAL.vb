''' <summary>
''' Desk calculator opened from the lists' main menus and the "Calc" tool: + - * / with a running
''' total, = , C (clear), ← (erase a digit); keys can be typed. The decimal separator is the system's.
''' </summary>
Public Class PCFCAL
    ''' <summary>
    ''' wAcc is the running total and wOp the pending operator, empty for none. wNew means the next
    ''' digit starts a new number instead of extending the display.
    ''' </summary>
    Dim wAcc As Double, wOp As String = "", wNew As Boolean = True
    Dim wSep As String = Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator

    Private Sub xKey_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Button captions are passed as they are, so they must be the same codes xKey accepts.
        xKey(CType(sender, Button).Text)
    End Sub

    Private Sub PCFCAL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim k As String = e.KeyChar
        ' Both separators map to ",", which xKey turns into the system separator wSep.
        If k = "." Or k = "," Then k = ","
        If k = vbCr Then k = "="
        If k = Chr(8) Then k = "←"
        If k = Chr(27) Then Me.Dispose() : Exit Sub
        If InStr("0123456789,+-*/=Cc←", k) > 0 Then xKey(UCase(k))
        e.Handled = True
    End Sub

    Function xKey(ByVal k As String)
        Select Case k
            Case "0" To "9"
                If wNew Or sDisplay.Text = "0" Then sDisplay.Text = k Else sDisplay.Text &= k
                wNew = False
            Case ","
                If wNew Then sDisplay.Text = "0" : wNew = False
                If InStr(sDisplay.Text, wSep) = 0 Then sDisplay.Text &= wSep
            Case "←"
                If Not wNew And Len(sDisplay.Text) > 1 Then sDisplay.Text = Mid(sDisplay.Text, 1, Len(sDisplay.Text) - 1) Else sDisplay.Text = "0"
            Case "C"
                wAcc = 0 : wOp = "" : wNew = True : sDisplay.Text = "0"
            Case "+", "-", "*", "/", "="
                If sDisplay.Text = "Erro" Then Return False
                ' A second operator typed with no new number only replaces wOp. For 2 + 3 *, the +
                ' is applied when * is pressed and the display shows 5.
                If Not (wNew And wOp <> "") Then xApply()
                wOp = IIf(k = "=", "", k)
                wNew = True
        End Select
        Return True
    End Function

    Function xApply()
        Dim v As Double = CDbl(sDisplay.Text)
        Select Case wOp
            Case "+" : wAcc += v
            Case "-" : wAcc -= v
            Case "*" : wAcc *= v
            Case "/"
                ' After a zero divisor, operators are ignored until a digit or C replaces "Erro".
                If v = 0 Then sDisplay.Text = "Erro" : wAcc = 0 : wOp = "" : Return False
                wAcc /= v
            Case Else : wAcc = v
        End Select
        sDisplay.Text = CStr(Math.Round(wAcc, 10))
        Return True
    End Function

End Class
