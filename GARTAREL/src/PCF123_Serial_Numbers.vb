' Opens the serial screen in one of two modes, chosen by mMovRec at load time, and keeps the
' movement line's key, product, type, date and quantity in class fields. xLoadList fills ListView1
' from PCFSER under the index that fits the mode and stores each row's record number in its Tag.
' Adding and deleting write PCFSER directly, then rebuild the list and call xUpdateLine, which
' writes the list back into the movement line. Each step opens its file with XUSE and closes it
' with sx_Close before another file is opened.
Imports Apollo.ApolloAPI

''' <summary>
''' Serial numbers (table PCFSER). With mMovRec = a PCFMOV line (sales "2" or purchases "1", from PCF120 and
''' PCF220) it lists, adds and removes the line's serials: S_ITEM = A_TYPE+A_CLIENT+A_NUMBER+A_LINHA,
''' S_TYPE = A_TYPE, S_DATE = A_DATE, and keeps A_SERIAL as their list. With mMovRec = 0 (product list) it
''' shows the serials of the product at mPointerP2, or of every product when the pointer is 0.
''' </summary>
Public Class PCF123_Serial_Numbers
    ''' <summary>
    ''' Filled once by the Load handler. In product mode wQuant is never assigned and stays 0, which
    ''' turns off the quantity limit in btnAdd.
    ''' </summary>
    Dim wItem As String, wProduct As String, wType As String, wDate As Object, wQuant As Double

    Private Sub PCF123_Serial_Numbers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If mMovRec > 0 Then
            XUSE(fPCFMOV, "SHARE")
            sx_Go(mMovRec)
            wType = sx_GetString("A_TYPE")
            ' The fields are joined untrimmed, so their padded widths are part of the key searched
            ' in PCFSER1.
            wItem = wType & sx_GetString("A_CLIENT") & sx_GetString("A_NUMBER") & sx_GetString("A_LINHA")
            wProduct = sx_GetString("A_PRODUCT")
            wDate = xx_GetDateString("A_DATE")
            wQuant = sx_GetDouble("A_QUANT")
            lHeader.Text = "Documento " & Trim(sx_GetString("A_NUMBER")) & " linha " & sx_GetString("A_LINHA") & ": " & Trim(wProduct) & " " & Trim(sx_GetString("A_DESC_1")) & "  (Quant. " & Format(wQuant, "###,##0") & ")"
            sx_Close()
        Else
            GroupBox1.Visible = False
            wProduct = ""
            If mPointerP2 > 0 Then
                XUSE(fPCFPRO, "SHARE")
                sx_Go(mPointerP2)
                wProduct = sx_GetString("P_PRODUCT")
                lHeader.Text = "Produto " & Trim(wProduct) & " " & Trim(sx_GetString("P_NAME"))
                sx_Close()
            Else
                lHeader.Text = "Todos os Produtos"
            End If
        End If
        xLoadList()
    End Sub

    Function xLoadList()
        ListView1.Items.Clear()
        XUSE(fPCFSER, "SHARE")
        If mMovRec > 0 Then
            sx_SetOrder(sx_TagArea("PCFSER1"))
            sx_Seek(wItem)
        ElseIf Trim(wProduct) <> "" Then
            sx_SetOrder(sx_TagArea("PCFSER2"))
            sx_Seek(wProduct)
        Else
            sx_SetOrder(sx_TagArea("PCFSER3"))
            sx_GoTop()
        End If
        ' The seek lands on the first matching key, and the loop stops at the first record whose
        ' item or product differs. With neither set, it reads the whole file in PCFSER3 order.
        Do While sx_Eof() = 0
            If mMovRec > 0 And Trim(sx_GetString("S_ITEM")) <> Trim(wItem) Then Exit Do
            If mMovRec = 0 And Trim(wProduct) <> "" And sx_GetString("S_PRODUCT") <> wProduct Then Exit Do
            ' The last column is cut from S_ITEM by position, so its content depends on the stored
            ' widths of A_TYPE and A_CLIENT.
            Dim it As New ListViewItem(New String() {Trim(sx_GetString("S_SERIAL")), Trim(sx_GetString("S_PRODUCT")), Format(xx_GetDateString("S_DATE"), "dd/MM/yyyy"), IIf(sx_GetString("S_TYPE") = "1", "Entrada", "Saída"), Mid(sx_GetString("S_ITEM"), 10, 8)})
            ' btnDel returns to the record through this number, so the list must be reloaded after
            ' any change to PCFSER.
            it.Tag = sx_RecNo()
            ListView1.Items.Add(it)
            sx_Skip(1)
        Loop
        sx_Close()
        Return True
    End Function

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim wSerial As String = Trim(sSerial.Text)
        If wSerial = "" Then sSerial.Focus() : Exit Sub
        ' For example, with wQuant 3 and three serials already listed, a fourth is refused.
        If wQuant > 0 And ListView1.Items.Count >= wQuant Then
            MsgBox("Esta linha já tem " & ListView1.Items.Count & " números de série", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        XUSE(fPCFSER, "RW")
        sx_SetOrder(sx_TagArea("PCFSER3"))
        ' The key pads or cuts the serial to 30 characters and includes the type, so one serial
        ' can be recorded for the same product once per type.
        sx_Seek(wProduct & Mid(wSerial & Space(30), 1, 30) & wType)
        If sx_Found() Then
            sx_Close()
            MsgBox("Número de série já registado para este produto", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        sx_AppendBlank()
        sx_PutString("S_ITEM", wItem)
        sx_PutString("S_PRODUCT", wProduct)
        sx_PutDateString("S_DATE", wDate)
        sx_PutString("S_TYPE", wType)
        sx_PutString("S_SERIAL", wSerial)
        sx_Commit()
        sx_Close()
        sSerial.Text = ""
        ' The list is reloaded before xUpdateLine because that method builds A_SERIAL from
        ' ListView1.Items.
        xLoadList()
        xUpdateLine()
        sSerial.Focus()
    End Sub

    Private Sub btnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        If MsgBox("Elimina o número de série " & ListView1.SelectedItems(0).Text & "?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        XUSE(fPCFSER, "RW")
        sx_Go(ListView1.SelectedItems(0).Tag)
        sx_Delete()
        sx_Commit()
        sx_Close()
        xLoadList()
        xUpdateLine()
    End Sub

    ' A_SERIAL of the line holds its serials joined by "/", cut to the field's 30 characters.
    Function xUpdateLine()
        Dim wList As String = ""
        For Each it As ListViewItem In ListView1.Items
            ' For example, items A1 and B2 give "A1/B2". The order follows the list, which is the
            ' index order used by xLoadList.
            wList &= IIf(wList = "", "", "/") & it.Text
        Next
        XUSE(fPCFMOV, "RW")
        sx_Go(mMovRec)
        ' The record stays locked through the write and the commit, and is released afterwards.
        sx_Rlock(mMovRec)
        sx_PutString("A_SERIAL", Mid(wList, 1, 30))
        sx_Commit()
        sx_Unlock(mMovRec)
        sx_Close()
        Return True
    End Function

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
