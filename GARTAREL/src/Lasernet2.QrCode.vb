' Builds the text payload of a document's QR code from a sales or quotation record, then renders
' it to a bitmap file for printing. xGera_QRCode reads the record at mPointer1 from the file
' chosen by xFich. It joins those fields with module-level values such as mContrib, mNumber,
' mInvDt and mCertNumber into 'key:value' pairs separated by '*', then calls xPrintQR until the
' bitmap exists.
Imports Apollo.ApolloAPI
Imports System.IO
Partial Module Lasernet2
    Function xGera_QRCode(xFich)
        ' QRCODE
        Dim xSIN, xSerie, m23, m13, m06, m00, xHash
        ' FCT and ORC records carry the same fields under F_ and K_ prefixes; for any other xFich
        ' the module-level mType, mStatus and totals keep their earlier values.
        If xFich = "FCT" Then
            xUSE(fPCFFCT, "SHARE")
            sx_Go(mPointer1)
            mType = sx_GetString("F_TYPE")
            xSIN = sx_GetString("F_SIN")
            xSerie = Trim(sx_GetString("F_SERIE"))
            mStatus = sx_GetString("F_STATUS")
            m23 = sx_GetDouble("F_INCID00")
            m13 = sx_GetDouble("F_INCID06")
            m06 = sx_GetDouble("F_INCID13")
            m00 = sx_GetDouble("F_INCID23")
            mTotLiq = sx_GetDouble("F_TOTLIQ")
            mTotIva = sx_GetDouble("F_IVA")
            xHash = Trim(sx_GetString("F_HASH"))
            sx_Close()
        End If
        If xFich = "ORC" Then
            xUSE(fPCFORC, "SHARE")
            sx_Go(mPointer1)
            mType = sx_GetString("K_TYPE")
            xSIN = sx_GetString("K_SIN")
            xSerie = Trim(sx_GetString("K_SERIE"))
            mStatus = sx_GetString("K_STATUS")
            m23 = sx_GetDouble("K_INCID00")
            m13 = sx_GetDouble("K_INCID06")
            m06 = sx_GetDouble("K_INCID13")
            m00 = sx_GetDouble("K_INCID23")
            mTotLiq = sx_GetDouble("K_TOTLIQ")
            mTotIva = sx_GetDouble("K_IVA")
            xHash = Trim(sx_GetString("K_HASH"))
            sx_Close()

        End If

        ' An empty series makes the H field start with 0-.
        If Len(Trim(xSerie)) = 0 Then
            xSerie = "0"
        End If

        ' mNumber splits into a three-character series and a five-character sequence, e.g.
        ' A0100042 gives A01 and 00042.
        Dim mserie As Object = Mid(mNumber, 1, 3), mNumSeq As Object = Mid(mNumber, 4, 5), xTipoDoc

        ' Codes outside this list leave xTipoDoc unset.
        Select Case mType
            Case "F"
                xTipoDoc = "FT"
            Case "$"
                xTipoDoc = "FR"
            Case "C"
                xTipoDoc = "NC"
            Case "D"
                xTipoDoc = "ND"
            Case "G"
                xTipoDoc = "GR"
            Case "T"
                xTipoDoc = "GT"
            Case "P"
                xTipoDoc = "FP"

        End Select
        ' With type F and the example above this gives F?A01/00042; xPrintQR later turns the ?
        ' into a space.
        Dim mPath1 As Object = mType + "?" + mserie + "/" + mNumSeq, xID_Transmissao
        mATCUD = xSerie + "-" + mNumSeq
        xID_Transmissao = "PT"
        Dim xTotDesc As Object = "PT"
        If mStatus = "D" Then
            xStatus = "A"
        Else
            xStatus = "N"
        End If
        Dim xHash2
        ' Takes the 1st, 11th, 21st and 31st characters of the stored hash; positions past its end
        ' add nothing.
        xHash2 = Mid(xHash, 1, 1) & Mid(xHash, 11, 1) & Mid(xHash, 21, 1) & Mid(xHash, 31, 1)

        Dim mFinal As Object = ""
        mFinal = mFinal + "A:" + Trim(mContrib) + "*"
        mFinal = mFinal + "B:" + Trim(xSIN) + "*"
        mFinal = mFinal + "C:" + xID_Transmissao + "*"
        mFinal = mFinal + "D:" + xTipoDoc + "*"
        mFinal = mFinal + "E:" + xStatus + "*"
        mFinal = mFinal + "F:" + DTOS(mInvDt) + "*"
        mFinal = mFinal + "G:" + mPath1 + "*"
        mFinal = mFinal + "H:" + mATCUD + "*"
        mFinal = mFinal + "I1:" + xTotDesc + "*"
        ' A zero tax base leaves out its fields. I4, I6 and I8 are rounded to 2 decimals.
        If m23 <> 0 Then
            mFinal = mFinal + "I2:" + LTrim(Str(m23)) + "*"
        End If
        If m13 <> 0 Then
            mFinal = mFinal + "I3:" + LTrim(Str(m13)) + "*"
            ' E.g. an INCID06 base of 100 writes I3:100 and I4:6.
            mFinal = mFinal + "I4:" + LTrim(Str(Round(m13 * 0.06, 2))) + "*"
        End If
        If m06 <> 0 Then
            mFinal = mFinal + "I5:" + LTrim(Str(m06)) + "*"
            mFinal = mFinal + "I6:" + LTrim(Str(Round(m06 * 0.13, 2))) + "*"
        End If
        If m00 <> 0 Then
            mFinal = mFinal + "I7:" + LTrim(Str(m00)) + "*"
            mFinal = mFinal + "I8:" + LTrim(Str(Round(m00 * 0.23, 2))) + "*"
        End If
        ' Str uses a period as decimal separator and gives positive numbers a leading space, which
        ' LTrim removes.
        mFinal = mFinal + "N:" + LTrim(Str(mTotIva)) + "*"
        mFinal = mFinal + "O:" + LTrim(Str(mTotLiq)) + "*"
        mFinal = mFinal + "Q:" + xHash2 + "*"
        mFinal = mFinal + "R:" + mCertNumber
        mFicheiro = "C:\L2000TEMP\QRCode.bmp"
        Dim x
        x = 0
        ' Each pass regenerates the file and waits two seconds; the loop ends once the file
        ' exists, and from the fourth miss on every pass shows the message and tries again.
        While x < 9
            xPrintQR(mFinal, mFicheiro)
            System.Threading.Thread.Sleep(2000)
            If File.Exists(mFicheiro) = True Then
                x = 9
            Else
                If x < 3 Then
                    x = x + 1
                Else
                    MsgBox(mFicheiro + " NÃO EXISTE EM C:\L2000TEMP - NÃO PODE IMPRIMIR SEM QR CODE")
                End If


            End If
        End While


    End Function

    Function xPrintQR(mATCode, mBmpFile)

        ' Every ? in the payload, not only the one in the G field, becomes a space.
        mATCode = Replace(mATCode, "?", Space(1))
        Dim xCode As String = mATCode
        ' Shows the final payload in a blocking message box on each call.
        MsgBox(xCode)
        Dim qrGenerator As New QRCoder.QRCodeGenerator()
        ' Error correction level M, UTF-8 forced without BOM, default ECI mode and requested
        ' version 9.
        Dim qrCodeData As Object = qrGenerator.CreateQrCode(xCode, QRCoder.QRCodeGenerator.ECCLevel.M, True, False, QRCoder.QRCodeGenerator.EciMode.[Default], 9)
        Dim qrCode As New QRCoder.QRCode(qrCodeData)
        Dim qrCodeImage As Bitmap = qrCode.GetGraphic(4)
        qrCodeImage.Save(mBmpFile, Imaging.ImageFormat.Bmp)
        qrCodeImage.Dispose()
        qrCode.Dispose()
        CType(qrCodeData, IDisposable).Dispose()
        qrGenerator.Dispose()
    End Function

End Module
