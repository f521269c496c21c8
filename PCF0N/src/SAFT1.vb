Option Explicit On

Imports Apollo.ApolloAPI

' PCF0J uses this module from PCF0N: its routines work on the globals of SAFT2, so the globals that SAFT2 also declares are declared there only.
Module SAFT1

    Public w_password As String = ""

    'Ficheiros base
    Public fPCFGIA As String = ""
    Public fPCFOPE As String = ""
    Public fPCFLOG As String = ""

    Public mPath3 As String = ""  'Caminho DADOS3
    Public mPathX As String = ""  'Caminho DADOSX

    Public mOper As String = ""

    Public Sub xSAFT_SetPath()
        Dim w_account As String

        If Mid(mPath1, 2, 1) = ":" Then
            w_account = Mid(mPath1, 1, 6)
        Else
            w_account = Mid(mPath1, 1, 4)
        End If

        fPCFCNF = mPath1 & "PCFCNF"
        fPCFCNF2 = mPath1 & "PCFCNF2"
        fNORVALIA = mPath1 & "NORVALIA"
        fPCFFOR = mPath1 & "PCFFOR"
        fPCFPRO = mPath1 & "PCFPRO"
        fPCFFCT = mPath1 & "PCFFCT"
        fPCFMOV = mPath1 & "PCFMOV"
        fPCF999 = mPath1 & "PCF999"
        fPCFGIA = mPath1 & "PCFGIA"
        fPCFREC = mPath1 & "PCFREC"
        fPCFRPG = mPath1 & "PCFRPG"
        fPCFORC = mPath1 & "PCFORC"
        fPCFITE = mPath1 & "PCFITE"
        fPCFOPE = mPath3 & "PCFOPE"
        fPCFLOG = mPath3 & "PCFLOG"
    End Sub

    Public Function xSAFT_USE(ByVal w_fileid As String, ByVal w_useind As String) As String
        Dim w_rec, w_code, w_resp, w_useerr, w_cnt, w_alias
        '
        'Descrição : Carrega um ficheiro para uso
        'w_fileid  : Nome do ficheiro
        'w_useind  : RO - ReadOnly / EXCLUSIVE - Exclusivo
        '

        'Verifica se o ficheiro a abrir já existe.
        If w_fileid = Nothing Then
            MsgBox("Ficheiro ainda não definido!", MsgBoxStyle.Critical)
            Exit Function
        End If


        If mEnvironment = "Desenvolvimento" Then
            w_code = sx_ErrorLevel(2)
        Else
            w_code = sx_ErrorLevel(0)
        End If

        On Error GoTo XSAFT_USE_ERRO

        'Se o ficheiro já está aberto resulta em "ficheiro já em uso"
        If Mid(Trim(w_fileid), Len(w_fileid) - 6, 1) = "\" Then
            w_alias = Right(w_fileid, 6)
        ElseIf Mid(Trim(w_fileid), Len(w_fileid) - 7, 1) = "\" Then
            w_alias = Right(w_fileid, 7)
        ElseIf Mid(Trim(w_fileid), Len(w_fileid) - 8, 1) = "\" Then
            w_alias = Right(w_fileid, 8)
        Else
            MsgBox("Erro: o campo w_fileid (nome dos ficheiros) não está conforme: " & w_fileid & ", alias:" & w_alias)
        End If


        w_cnt = 0
        w_resp = 0
        Do While w_resp = 0 And w_cnt < 10
            '
            Select Case w_useind
                Case "SHARE"
                    w_resp = sx_Use(w_fileid, w_alias, OPEN_READONLY, SDEFOX)
                    Exit Select
                Case "EXCLUSIVE"
                    w_resp = sx_Use(w_fileid, w_alias, OPEN_EXCLUSIVE, SDEFOX)
                    Exit Select
                Case "RW"
                    w_resp = sx_Use(w_fileid, w_alias, OPEN_READWRITE, SDEFOX)
                    Exit Select
            End Select

            'Proteção de erros
            w_cnt = w_cnt + 1
            If w_resp = 0 Then System.Threading.Thread.Sleep(500)
        Loop

        If w_resp = 0 Then 'Se realmente não conseguiu...
            If IO.File.Exists((w_fileid & ".dbf")) Then   'Verifica se o ficheiro existe para não implodir o programa
                w_useerr = w_alias
                Dim dialogo_abreficheiro As New AbreFicheiro
                dialogo_abreficheiro.ShowDialog()
            Else
                MsgBox("Não consegue abrir o ficheiro " & w_fileid & vbCrLf & _
                        "Tente o mapeamento em Utilitários/Localização da Base de Dados!", MsgBoxStyle.Critical)

                End
            End If
        Else
            w_code = sx_SetTranslate(-1)
            w_code = sx_SetDeleted(-1)
            xSAFT_USE = w_resp
            Exit Function
        End If

        Exit Function

XSAFT_USE_ERRO:
        MsgBox("Erro de base de dados. Por favor avise a Beldavel", MsgBoxStyle.Critical)
        Exit Function
    End Function

    Public Function xSAFT_Round(Valor As Double, DecimalPlaces As Integer) As Double
        Dim fator As Double
        fator = 10 ^ DecimalPlaces
        Return Int(Valor * fator + 0.5) / fator
    End Function

    Public Function xPass(ByVal x_pass)
        'Função para codificação de passwords

        Dim x_char, w_pos, c
        Dim w_fala1, w_fala2 As String

        w_fala1 = " 1234567890QWERTYUIOPASDFGHJKLÇZXCVBNM " 'Início
        w_fala2 = ")MNBVCXZÇLKJHGFDSAPOIUYTREWQ0987654321 " 'Codificação
        w_password = ""

        ' Objectivo: Codificar as Passwords
        ' Modo de Funcionamento:
        ' Possível codificar qualquer caracter das  primeiras 8 letras
        ' Índices da string são codificados de acordo com o exemplo:
        ' Password cifrada : Expressão " 1234567890QWERTYUIOPASDFGHJKLÇZXCVBNM" cifrado para
        '                    Password cifrada  " )MNBVCXZÇLKJHGFDSAPOIUYTREWQ0987654321 "

        For xj = 1 To 8

            x_char = Mid((x_pass), xj, 1)   'Le letra a letra a expressão a cifrar
            w_pos = InStr(1, (w_fala1), (x_char), vbBinaryCompare)     'Posição da letra na expressão inicial
            If w_pos > 0 Then
                c = Mid((w_fala2), w_pos, 1)     'letra cifrada
            Else
                c = ""
            End If
            w_password = w_password + c
        Next xj

    End Function


    Public Function xSAFT_CalcItem(ByVal mxQuant As Double, ByVal mxUnit As Double, _
                               ByVal mxDesct1 As Double, ByVal mxDesct2 As Double, _
                               ByVal mxDesct3 As Double, ByVal mxDesct4 As Double, _
                               ByVal mxIvaTp As String, ByVal mxTaxaIva As Double, _
                               ByVal mxMoeda As String, ByVal mxCambio As Double, _
                               Optional ByVal mxDec As Integer = 5)
        Dim mDec

        '
        'Descrição: Função que calcula as parcelas do saft
        '
        If Trim(mxQuant) = "" Then mxQuant = 0
        If Trim(mxUnit) = "" Then mxUnit = 0
        If Trim(mxDesct1) = "" Then mxDesct1 = 0
        If Trim(mxDesct2) = "" Then mxDesct2 = 0
        If Trim(mxDesct3) = "" Then mxDesct3 = 0
        If Trim(mxDesct4) = "" Then mxDesct4 = 0
        mDec = mxDec
        If Trim(mxMoeda) = "" Then
            mxMoeda = "EUR"
            mxCambio = 1
        End If

        If mxIvaTp = "-" Then                              'Se o preço for ilíquido s/iva
            mxUnit = xSAFT_Round(mxUnit * 100 / (100 + mxTaxaIva), 5) 'transforma em pliq
        End If

        If mTipodeCalculo = "G" Then               'Se o cálculo for global
            mGross = xSAFT_Round(mxQuant * mxUnit, mDec)
            mLiq = mGross
            If mLiq <> 0 Then
                If mxDesct1 <> 0 Then
                    mLiq = xSAFT_Round(mLiq * (1 - mxDesct1 / 100), mDec)
                    If mxDesct2 <> 0 Then
                        mLiq = xSAFT_Round(mLiq * (1 - mxDesct2 / 100), mDec)
                        If mxDesct3 <> 0 Then
                            mLiq = xSAFT_Round(mLiq * (1 - mxDesct3 / 100), mDec)
                            If mxDesct4 <> 0 Then
                                mLiq = xSAFT_Round(mLiq * (1 - mxDesct4 / 100), mDec)
                            End If
                        End If
                    End If
                End If

                mDesctAmt = mGross - mLiq
                mIvaAmt = xSAFT_Round(mLiq * mxTaxaIva / 100, mDec)
                mValComIva = mLiq + mIvaAmt
            Else
                mDesctAmt = 0
                mIvaAmt = 0
                mValComIva = 0
            End If
            If mLiq <> 0 And mxQuant <> 0 Then
                mUnitAfterDiscount = xSAFT_Round(mLiq / mxQuant, mDec)
            Else
                mUnitAfterDiscount = mxUnit
                If mxDesct1 <> 0 Then                      ' Desc 1
                    mUnitAfterDiscount = xSAFT_Round(mUnitAfterDiscount * (1 - mxDesct1 / 100), mDec)
                    If mxDesct2 <> 0 Then                    ' Desc 2
                        mUnitAfterDiscount = xSAFT_Round(mUnitAfterDiscount * (1 - mxDesct2 / 100), mDec)
                        If mxDesct3 <> 0 Then                    ' Desc 3
                            mUnitAfterDiscount = xSAFT_Round(mUnitAfterDiscount * (1 - mxDesct3 / 100), mDec)
                            If mxDesct4 <> 0 Then                    ' Desc 4
                                mUnitAfterDiscount = xSAFT_Round(mUnitAfterDiscount * (1 - mxDesct4 / 100), mDec)
                            End If
                        End If
                    End If
                End If
            End If
        ElseIf mTipodeCalculo = "U" Then
            mGross = xSAFT_Round(mxQuant * mxUnit, mDec)
            mUnitAfterDiscount = mxUnit
            If mxDesct1 <> 0 Then
                mUnitAfterDiscount = xSAFT_Round(mUnitAfterDiscount * (1 - mxDesct1 / 100), mDec)
                If mxDesct2 <> 0 Then
                    mUnitAfterDiscount = xSAFT_Round(mUnitAfterDiscount * (1 - mxDesct2 / 100), mDec)
                    If mxDesct3 <> 0 Then
                        mUnitAfterDiscount = xSAFT_Round(mUnitAfterDiscount * (1 - mxDesct3 / 100), mDec)
                        If mxDesct4 <> 0 Then
                            mUnitAfterDiscount = xSAFT_Round(mUnitAfterDiscount * (1 - mxDesct4 / 100), mDec)
                        End If
                    End If
                End If
            End If

            If mDownTp = "2" And mDown <> 0 Then
                If Not (Len(Trim(mEcoProd)) > 0 And Trim(mProduct) = Trim(mEcoProd)) Then
                    mUnitAfterDiscount = xSAFT_Round(mUnitAfterDiscount * ((100 - mDown) / 100), mDec)
                End If
            End If

            mLiq = xSAFT_Round(mxQuant * mUnitAfterDiscount, mDec)

            mDesctAmt = xSAFT_Round(mGross - mLiq, mDec)
            mIvaAmt = xSAFT_Round(mLiq * mxTaxaIva / 100, mDec)
            mValComIva = mLiq + mIvaAmt

        End If

    End Function

    Public Function xLog(ByVal Accao, ByVal Objecto, ByVal Documento, _
                     ByVal Cliente, ByVal Produto, ByVal Diversos, _
                     ByVal Actividade)
        '
        'Descrição : Escreve no ficheiro log
        '
        Call xSAFT_USE(fPCFLOG, "RW")
        Dim _Status As Integer
        _Status = sx_AppendBlank()
        _Status = sx_PutDateString("H_DATE", Now.ToShortDateString)
        _Status = sx_PutString("H_TIME", Now.TimeOfDay.ToString)
        _Status = sx_PutString("H_OPER", mOper)
        _Status = sx_PutString("H_SYST", "WIN")
        _Status = sx_PutString("H_ACTION", Accao)
        _Status = sx_PutString("H_OBJECT", Objecto)
        _Status = sx_PutString("H_DOCUM", Documento)
        _Status = sx_PutString("H_CLIFOR", Cliente)
        _Status = sx_PutString("H_PRODUCT", Produto)
        _Status = sx_PutString("H_MISC", Diversos)
        _Status = sx_PutString("H_ACTV", Actividade)
        _Status = sx_Commit()
        _Status = sx_Close()
    End Function

    ' Date -> "yyyyMMdd", the key text of the DBF date tags (DTOS); anything that is not a date gives 8 spaces.
    Public Function xSAFT_DTOS(ByVal zdate) As String
        If IsDate(zdate) Then Return Format(CDate(zdate), "yyyyMMdd")
        Return Space(8)
    End Function

    ' Signature of the PCFFCT record recno in the selected area, made as GARTAREL's xOpenSSL makes it: sets M_HASH_CODE
    ' and M_HASH_STR (the signed text), W_PREV_HASH; returns "1" when signed, else "0".
    Public Function xOpenSSL2(ByVal recno) As String
        Return xAssinaRegisto(recno, "F")
    End Function

    ' The same for the quote (PCFORC) record recno in the selected area.
    Public Function xOpenSSL3(ByVal recno) As String
        Return xAssinaRegisto(recno, "K")
    End Function

    Private Function xAssinaRegisto(ByVal recno As Object, ByVal p As String) As String
        sx_Go(CInt(recno))
        M_HASH_STR = GARTAREL.Lasernet1.xStringHash(p)
        W_PREV_HASH = GARTAREL.Lasernet1.W_PREV_HASH
        M_HASH_CODE = GARTAREL.Lasernet1.xAssina(M_HASH_STR)
        Return If(Len(M_HASH_CODE) > 0, "1", "0")
    End Function

    Public Function xEncodeString(mString)

        ' Nothing and blank or whitespace-only text come back unchanged. Trim only decides whether
        ' to escape; leading and trailing spaces in the result are kept.
        If Len(Trim((mString))) > 0 Then
            ' "&" must be replaced first. Doing it later would also escape the "&" of each entity
            ' just inserted, so "<" would end up as "&amp;lt;".
            mString = Replace(mString, "&", "&amp;")
            mString = Replace(mString, "<", "&lt;")
            mString = Replace(mString, ">", "&gt;")
            mString = Replace(mString, "'", "&apos;")
            mString = Replace(mString, Chr(34), "&quot;")
        End If

        Return mString

    End Function

End Module
