' Checks the source order number typed in sFromNum against PCFENC, asks for confirmation, then
' opens PCFEIT read-write in PCFEIT5 order. The current order's lines are scanned for the highest
' line number. Every source line's fields are then buffered in memory before anything is appended,
' so the scan of the source order never meets the new records. Relies on the shared mNumber,
' mForCode and mNodate.
Imports Apollo.ApolloAPI

' Copies the lines of another supplier order (PCFEIT) into the current order mNumber of supplier
' mForCode (mFunction "Enc"): each line is appended with the next line number, open ("A") and
' with nothing received; the order's totals are then recalculated.
Public Class PCFF28_Copia

    Private Sub PCFF28_Copia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Encomenda"
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub PCFF28_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim zFrom As String = UCase(Trim(sFromNum.Text))
        If zFrom = "" Then MsgBox("Por favor, entre o número da Encomenda", MsgBoxStyle.Exclamation) : Exit Sub
        ' The typed number is trimmed and upper-cased, so "a12" entered while order "A12" is
        ' current is refused.
        If zFrom = Trim(mNumber) Then MsgBox("Não pode copiar Documento para si mesmo", MsgBoxStyle.Exclamation) : Exit Sub
        XUSE(fPCFENC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFENC1"))
        ' Order keys are padded to 8 characters, so "123" seeks "123" followed by five spaces.
        sx_Seek(zFrom.PadRight(8))
        If sx_Eof() Then MsgBox("Encomenda não existe", MsgBoxStyle.Exclamation) : sx_Close() : Exit Sub
        sx_Close()
        If MsgBox("Copia a Encomenda " & zFrom & " para a Encomenda " & mNumber & "?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

        XUSE(fPCFEIT, "RW")
        sx_SetDeleted(True)
        sx_SetOrder(sx_TagArea("PCFEIT5"))
        ' The last line number of the current order.
        Dim zLast As Integer = 0
        sx_Seek(Trim(mNumber).PadRight(8))
        Do While sx_Eof() = 0 And Trim(sx_GetString("I_NUMBER")) = Trim(mNumber)
            If Val(sx_GetString("I_LINHA")) > zLast And Val(sx_GetString("I_LINHA")) < 999 Then zLast = Val(sx_GetString("I_LINHA"))
            sx_Skip(1)
        Loop
        ' The source lines are read first, field by field, then appended to the current order.
        Dim zLines As New List(Of Object())
        Dim zNames As New List(Of String)
        ' Field names run from 1 to the field count, while value slots start at 0, so zVals(i)
        ' holds the value of zNames(i).
        For i As Integer = 1 To sx_FieldCount()
            zNames.Add(sx_FieldName(i))
        Next
        sx_Seek(zFrom.PadRight(8))
        Do While sx_Eof() = 0 And Trim(sx_GetString("I_NUMBER")) = zFrom
            Dim zVals(zNames.Count - 1) As Object
            For i As Integer = 0 To zNames.Count - 1
                ' Each field is read with the getter for its type, and dates are read as text.
                Select Case sx_FieldType(zNames(i))
                    Case "N" : zVals(i) = sx_GetDouble(zNames(i))
                    Case "D" : zVals(i) = xx_GetDateString(zNames(i))
                    Case "L" : zVals(i) = sx_GetLogical(zNames(i))
                    Case Else : zVals(i) = sx_GetString(zNames(i))
                End Select
            Next
            zLines.Add(zVals)
            sx_Skip(1)
        Loop
        For Each zVals As Object() In zLines
            zLast = zLast + 1
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            For i As Integer = 0 To zNames.Count - 1
                Select Case sx_FieldType(zNames(i))
                    Case "N" : sx_PutDouble(zNames(i), zVals(i))
                    ' A date equal to mNodate is not written, so the new record keeps the blank
                    ' record's empty date.
                    Case "D" : If zVals(i) <> mNodate Then sx_PutDateString(zNames(i), zVals(i))
                    Case "L" : sx_PutLogical(zNames(i), zVals(i))
                    Case Else : sx_PutString(zNames(i), zVals(i))
                End Select
            Next
            ' These writes come after the field copy and override the source values. The line
            ' number is written with three digits, so 4 becomes "004".
            sx_PutString("I_NUMBER", mNumber)
            sx_PutString("I_SUPPLIER", mForCode)
            sx_PutString("I_LINHA", Format(zLast, "000"))
            sx_PutString("I_STATUS", "A")
            sx_PutDouble("I_ENTREGUE", 0)
            sx_Commit()
        Next
        sx_Close()
        ' Called only after the items table is closed, when every copied line is in place.
        xCalcEncFor(mNumber)
        MsgBox(CStr(zLines.Count) & " items da Encomenda " & zFrom & " foram copiados para a Encomenda " & mNumber)
        Me.Dispose()
    End Sub
End Class
