' Maps a one-letter document type to its printed name in the shared mDocName, sends a text message
' as an HTTP form post that falls back to a second host, and sets a document back to status A. The
' last routine relies on shared module state (mType, mPointer1, customer, date and total) being
' set before it is called. It then updates the document header, its movement lines and, for types
' F, C and D, the receivables entry, in that order, through the sx_ table calls.
Imports Apollo.ApolloAPI

Partial Module Lasernet2

    ''' <summary>
    ''' Writes to the shared mDocName instead of returning a value; a code outside the seven listed
    ''' leaves mDocName at its previous value, and "F" and "$" give the same name.
    ''' </summary>
    Public Function xDefineDocName(ByVal mType)
        If mType = "F" Then
            mDocName = "Fatura"
        ElseIf mType = "G" Then
            mDocName = "Guia de Remessa"
        ElseIf mType = "T" Then
            mDocName = "Guia de Transporte"
        ElseIf mType = "$" Then
            mDocName = "Fatura"
        ElseIf mType = "C" Then
            mDocName = "Nota de Credito"
        ElseIf mType = "D" Then
            mDocName = "Nota de Debito"
        ElseIf mType = "P" Then
            mDocName = "Fatura Proforma"
        End If
    End Function

    Public Function SendSMS(msg As String, sendTo As String)
        Dim n As Integer
        Dim m As String = ""
        Dim c As String
        ' Builds m one character at a time: each listed character becomes its percent code and any
        ' other passes unchanged, so "A+B 1" becomes "A%2BB%201". Escaping "%" itself stops
        ' literal percent signs being read as codes.
        For n = 1 To Len(msg)
            c = Mid(msg, n, 1)
            Select Case c
                Case vbCr
                    c = "%0D"
                Case vbLf
                    c = "%0A"
                Case " "
                    c = "%20"
                Case "+"
                    c = "%2B"
                Case Chr(34)
                    c = "%22"
                Case "#"
                    c = "%23"
                Case "%"
                    c = "%25"
                Case "&"
                    c = "%26"
                Case ","
                    c = "%2C"
                Case "."
                    c = "%2E"
                Case "/"
                    c = "%2F"
                Case ":"
                    c = "%3A"
                Case ";"
                    c = "%3B"
                Case "<"
                    c = "%3C"
                Case "="
                    c = "%3D"
                Case ">"
                    c = "%3E"
                Case "?"
                    c = "%3F"
                ' Accented letters are sent as their one-byte Latin-1 code values, not as
                ' multi-byte UTF-8 sequences.
                Case "¡"
                    c = "%A1"
                Case "£"
                    c = "%A3"
                Case "¥"
                    c = "%A5"
                Case "§"
                    c = "%A7"
                Case "Ä"
                    c = "%C4"
                Case "Å"
                    c = "%C5"
                Case "à"
                    c = "%E0"
                Case "ä"
                    c = "%E4"
                Case "å"
                    c = "%E5"
                Case "Æ"
                    c = "%C6"
                Case "Ç"
                    c = "%C7"
                Case "É"
                    c = "%C9"
                Case "è"
                    c = "%E8"
                Case "é"
                    c = "%E9"
                Case "ì"
                    c = "%EC"
                Case "Ñ"
                    c = "%D1"
                Case "ñ"
                    c = "%F1"
                Case "ò"
                    c = "%F2"
                Case "ö"
                    c = "%F6"
                Case "Ø"
                    c = "%D8"
                Case "Ö"
                    c = "%D6"
                Case "Ü"
                    c = "%DC"
                Case "ù"
                    c = "%F9"
                Case "ü"
                    c = "%FC"
                Case "ß"
                    c = "%DF"
            End Select
            m = m & c
        Next

        Dim sBody As String
        Dim mLen As Integer
        sBody = "UN=username.12345&PIN=12345678&N=" & sendTo & "&M=" & m
        ' The UTF-8 byte count matches what the StreamWriter below writes, since that writer
        ' encodes UTF-8 by default; unescaped non-ASCII characters count as more than one byte.
        mLen = System.Text.Encoding.UTF8.GetByteCount(sBody)
        Dim sUrl As Object

        ' Posts the same body to the second host only if the first reply does not begin with "01";
        ' an exception from either request leaves the function without trying further.
        For Each sUrl In {"www.csoft.co.uk/sendsms", "www2.csoft.co.uk/sendsms"}
            Dim req As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create("https://" + CStr(sUrl))
            req.Method = "POST"
            req.ContentType = "application/x-www-form-urlencoded; charset=""utf-8"""
            req.ContentLength = mLen


            Dim stream As New System.IO.StreamWriter(req.GetRequestStream)
            stream.Write(sBody)
            stream.Close()

            Using myWebResponse As System.Net.HttpWebResponse = req.GetResponse
                Using mReader As System.IO.StreamReader = New System.IO.StreamReader(myWebResponse.GetResponseStream)

                    Dim mReturn As String = mReader.ReadToEnd
                    If Left$(mReturn, 2) = "01" Then
                        mReader.Close()
                        myWebResponse.Close()
                        Exit For
                    End If
                End Using
            End Using
        Next
    End Function
    ''' <summary>
    ''' Asks for confirmation only for types F, C and D, whose receivables entry is deleted at the
    ''' end; answering No exits before any table is touched.
    ''' </summary>
    Public Function xReabre(ByVal mNumber)
        If InStr("FCD", mType) > 0 Then
            mMsg = "A seguinte entrada será apagada do Contas a Receber" & vbCrLf & vbCrLf
            mMsg = mMsg & "Cliente:" & vbTab & vbTab & mCliCode & vbCrLf
            mMsg = mMsg & "Tipo:" & vbTab & vbTab & mType & vbCrLf
            mMsg = mMsg & "Documento:" & vbTab & mNumber & vbCrLf
            mMsg = mMsg & "Data:" & vbTab & vbTab & mInvDt & vbCrLf
            mMsg = mMsg & "Valor:" & vbTab & vbTab & mTotLiq

            If MsgBox(mMsg, vbYesNo, mSystemName) = vbNo Then
                Exit Function
            End If
        End If
        ' Finds the header by the stored position mPointer1. A group of "SE" is blanked to two
        ' spaces, and that group value is then copied to each movement line below.
        Call XUSE(fPCFFCT, "RW")
        Call sx_Go(mPointer1)
        Call sx_Rlock(sx_RecNo)
        Call sx_PutString("F_STATUS", "A")
        Dim mGroup = sx_GetString("F_GROUP")
        If mGroup = "SE" Then
            mGroup = Space(2)
            Call sx_PutString("F_GROUP", mGroup)
        End If
        ' Reads the type from the record itself here, unlike the checks on the shared mType.
        If sx_GetString("F_TYPE") = "$" Then
            Call sx_PutString("F_RECVD", 0)
        End If
        Call sx_Commit()
        Call sx_Close()
        Call XUSE(fPCFMOV, "RW")
        Call sx_SetOrder(sx_TagArea("PCFMOV2"))
        ' Movement lines are keyed by "2" plus the document number. The loop stops at the first
        ' record whose type or number differs, or at end of file.
        Call sx_Seek("2" & mNumber)
        While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = sxFalse
            Call sx_Rlock(sx_RecNo)
            Call sx_PutString("A_STATUS", "A")
            Call sx_PutString("A_GROUP", mGroup)
            Call sx_Skip(1)
        End While
        Call sx_Commit()
        Call sx_Close()
        If InStr("FCD", mType) > 0 Then
            Call XUSE(fPCFCUR, "RW")
            Call sx_SetOrder(sx_TagArea("PCFCUR2"))
            ' Deletes only the first receivable matching type plus number.
            Call sx_Seek(mType & mNumber)
            If sx_Eof() = sxFalse Then
                Call sx_Rlock(sx_RecNo)
                Call sx_Delete()
            End If
            Call sx_Close()
        End If

    End Function

End Module
