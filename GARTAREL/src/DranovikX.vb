' Module-level helpers that load the company configuration, open tables through the sx_ data
' access calls, read and save memo notes, write amounts in Portuguese words, read text files,
' check a contributor list and transform a password. XUSE is the shared way in: xLoadCompanyData,
' xGetNotes and xSaveNotes each open a table through it, position and read or write with sx_
' calls, then call sx_Close before returning. Results mostly go back through module-wide variables
' such as mCompanyId, mNotesText, mExtenso and w_password rather than return values, so callers
' read those globals after the call. Code that reads the company globals depends on
' xLoadCompanyData having run first.
Imports GARTAREL.Dranovik1
Imports GARTAREL.Dranovik2
Imports GARTAREL.Dranovik3
Imports GARTAREL.Dranovik4
Imports System.IO
Imports System.Environment
Imports Microsoft.Win32
Imports Apollo.ApolloAPI

Module DranovikX
    ''' <summary>
    ''' Reads a whole text file line by line and returns it as one string with CR LF after every
    ''' line, including the last. The True argument lets StreamReader pick the encoding from a byte
    ''' order mark. A missing or unreadable file raises IOException (FileNotFoundException derives
    ''' from it), which is shown in a message box. The function then returns whatever was gathered,
    ''' which is Nothing when no line was read.
    ''' </summary>
    Function xReadTextFile(ByVal mFileName As String) As String
        Dim mHeader As String
        Dim mRecord As String
        Dim mTempFile As System.IO.StreamReader
        Try
            mTempFile = New System.IO.StreamReader(mFileName, True)
            Do
                mHeader = mTempFile.ReadLine
                ' ReadLine strips the line ending, so it is added back here; the Nothing check
                ' keeps the final end-of-file read from adding an extra empty line.
                If mHeader IsNot Nothing Then mRecord = mRecord & mHeader & Chr(13) & Chr(10)
            Loop Until mHeader Is Nothing
            mTempFile.Close()
        Catch excs As System.IO.IOException
            MsgBox("O ficheiro não pode ser lido " & excs.Message, MsgBoxStyle.Critical)
        End Try
        xReadTextFile = mRecord
    End Function
    ''' <summary>
    ''' Loads the company configuration into module-wide variables. The first record of PCFCNF gives
    ''' identity, country, lengths, closing dates and the multi-line header texts. The first record
    ''' of PCFCNF2 gives budget bases, eco fields, bank data and the custom invoice form name, from
    ''' which mFormatoFatura is chosen. Nothing is returned.
    ''' </summary>
    Public Function xLoadCompanyData()
        ' Opened read-write because blank date fields are written back further down.
        XUSE(fPCFCNF, "RW")
        ' An empty configuration table is fatal: the table is closed, the user is told, and End
        ' stops the whole application.
        If sx_RecCount() = 0 Then
            sx_Close()
            MsgBox("PCFCNF danificado. Não pode continuar.", MsgBoxStyle.Critical)
            End
        End If
        sx_GoTop()
        mCompany = sx_GetString("R_SIGLA")
        mUserCountry = sx_GetString("R_COUNTRY")
        ' The country code picks a fixed mEscEcu factor; POR and SPA each have their own value,
        ' and any other code gets 1.
        If mUserCountry = "POR" Then
            mEscEcu = 200.482
        ElseIf mUserCountry = "SPA" Then
            mEscEcu = 166.386
        Else
            mEscEcu = 1
        End If
        mBobId = sx_GetString("R_BOB_ID")
        mContrib = Trim(sx_GetString("R_CONTRIB"))
        mProdlen = sx_GetInteger("R_PRODLEN")
        mClassLen = sx_GetInteger("R_CLASS")
        mDec = Val(sx_GetString("R_DEC"))
        ' The current record is locked here because the three date fields below may be written.
        sx_Rlock(sx_RecNo)
        ' A blank R_PMC_DT is stored as the date one year before today, so mInicioStocks is read
        ' back from a filled field; run on any day, the stored value is the same day and month of
        ' the previous year.
        If Trim(sx_GetString("R_PMC_DT")) = "" Then
            sx_PutDateString("R_PMC_DT", DateAdd(DateInterval.Year, -1, Today).ToShortDateString)
        End If
        mInicioStocks = xx_GetDateString("R_PMC_DT")
        ' Same one-year-back default as above, applied to the month-close date and then to
        ' R_FOR_CLO.
        If Trim(sx_GetString("R_MTH_CLO")) = "" Then
            sx_PutDateString("R_MTH_CLO", DateAdd(DateInterval.Year, -1, Today).ToShortDateString)
        End If
        mMthClo = xx_GetDateString("R_MTH_CLO")
        If Trim(sx_GetString("R_FOR_CLO")) = "" Then
            sx_PutDateString("R_FOR_CLO", DateAdd(DateInterval.Year, -1, Today).ToShortDateString)
        End If
        mForClo = xx_GetDateString("R_FOR_CLO")
        ' mCompanyId is built up as a multi-line header: the trimmed name, then each non-blank
        ' address line on its own CR LF line.
        mCompanyId = Trim(mCompany)
        mCapital = sx_GetDouble("R_CAPITAL")
        mRegisto = Trim(sx_GetString("R_REG_1")) & Trim(sx_GetString("R_REG_2"))
        If Trim(sx_GetString("R_ADDR_1")) <> "" Then mCompanyId = mCompanyId & Chr(13) & Chr(10) & Trim(sx_GetString("R_ADDR_1"))
        If Trim(sx_GetString("R_ADDR_2")) <> "" Then mCompanyId = mCompanyId & Chr(13) & Chr(10) & Trim(sx_GetString("R_ADDR_2"))
        If Trim(sx_GetString("R_ADDR_3")) <> "" Then mCompanyId = mCompanyId & Chr(13) & Chr(10) & Trim(sx_GetString("R_ADDR_3"))
        ' mCompanyAddr takes a snapshot of name and address only, before the contact lines are
        ' appended.
        mCompanyAddr = mCompanyId
        If Trim(sx_GetString("R_PHONES")) <> "" Then mCompanyId = mCompanyId & Chr(13) & Chr(10) & "Tel: " & Trim(sx_GetString("R_PHONES"))
        ' Fax has no line break, so it follows the phones on the same line two spaces later; with
        ' blank phones it follows the last address line.
        If Trim(sx_GetString("R_FAX")) <> "" Then mCompanyId = mCompanyId & "  Fax: " & Trim(sx_GetString("R_FAX"))
        If Trim(sx_GetString("R_EMAIL")) <> "" Then mCompanyId = mCompanyId & Chr(13) & Chr(10) & "Email: " & Trim(sx_GetString("R_EMAIL"))
        If Trim(sx_GetString("R_CONTRIB")) <> "" Then mCompanyId = mCompanyId & Chr(13) & Chr(10) & "Número único de matrícula e contribuinte " & Trim(sx_GetString("R_CONTRIB"))
        ' mCompanyIdLong extends the contact header with the joined registration fields. When
        ' capital is non-zero, it also adds the capital with grouping and two decimals, then the
        ' R_CAP_MOE text. For example, 50000 prints as 50,000.00 under a culture using comma and
        ' period.
        mCompanyIdLong = mCompanyId
        If Trim(sx_GetString("R_REG_1")) <> "" Then mCompanyIdLong = mCompanyIdLong & Chr(13) & Chr(10) & Trim(sx_GetString("R_REG_1")) & Trim(sx_GetString("R_REG_2"))
        If Trim(sx_GetDouble("R_CAPITAL")) <> 0 Then mCompanyIdLong = mCompanyIdLong & Chr(13) & Chr(10) & "Capital Social: " & Format(sx_GetDouble("R_CAPITAL"), "##,###,##0.00") & " " & sx_GetString("R_CAP_MOE")
        mWarnings = sx_GetString("R_WARNING")
        mReciboAutomatico = sx_GetString("R_RCB_TP")
        mTipodeCalculo = sx_GetString("R_CALC_TP")
        mArmazemDefeito = sx_GetString("R_LOC")
        mSigla = Trim(sx_GetString("R_SIGLA"))
        ' PCFCNF is closed before PCFCNF2 is opened read-only, so the sx_ reads that follow act on
        ' the second table.
        sx_Close()
        XUSE(fPCFCNF2, "SHARE")
        sx_GoTop()
        mBaseVenda = sx_GetString("R_ORCVEN")
        mBaseCusto = sx_GetString("R_ORCCUS")
        mEcoProd = sx_GetString("R_ECOPROD")
        Dim mFormFct As Object
        mFormFct = sx_GetString("R_FORM_FCT")
        ' A blank eco date becomes mNodate; otherwise the stored date is used.
        mEcoDt = IIf(Trim(sx_GetString("R_ECO_DT")) = "", mNodate, xx_GetDateString("R_ECO_DT"))
        Dim mSwift As Object
        Dim mIban As Object
        ' For one specific contributor number, the bank, NIB, SWIFT and IBAN values are fixed in
        ' code. Every other company reads them from PCFCNF2, with all but the NIB trimmed.
        If Trim(mContrib) = "505306913" Then
            mBank = "Novo Banco"
            mNib = "000700000000000000000"
            mSwift = "BESCPTPL"
            mIban = "PT50000700000000000000000"
        Else
            mBank = Trim(sx_GetString("R_BANK"))
            mNib = sx_GetString("R_NIB")
            mSwift = Trim(sx_GetString("R_SWIFT"))
            mIban = Trim(sx_GetString("R_IBAN"))
        End If
        sx_Close()
        ' mCompanyId3 is one line of bank details. Each present field is appended with eight
        ' spaces before its label, so the line starts with spaces when the bank name is blank.
        mCompanyId3 = ""
        If Trim(mBank) <> "" Then mCompanyId3 = "Banco: " & mBank
        If Trim(mNib) <> "" Then
            mCompanyId3 = mCompanyId3 & "        NIB: " & mNib
        End If
        If Trim(mSwift) <> "" Then
            mCompanyId3 = mCompanyId3 & "        SWIFT: " & mSwift
        End If
        If Trim(mIban) <> "" Then
            mCompanyId3 = mCompanyId3 & "        IBAN: " & mIban
        End If
        ' A named custom form takes priority and gives "X" when the file exists under mPath8. If
        ' the file is missing, the user is warned and the layout falls back to "1". With no custom
        ' form, two contributor numbers get layouts "2" and "4", and all others get "1".
        If Trim(mFormFct) <> "" Then
            If File.Exists(mPath8 & mFormFct) Then
                'Form personalizado
                mFormatoFatura = "X"
            Else
                MsgBox("Ficheiro do Formato Personalizado " & mFormFct & " não existe:", MsgBoxStyle.Critical)
                mFormatoFatura = "1"
                Exit Function
            End If
        ElseIf Trim(mContrib) = "502884347" Then
            mFormatoFatura = "2"
        ElseIf Trim(mContrib) = "501402926" Then
            mFormatoFatura = "4"
        Else
            mFormatoFatura = "1"
        End If
    End Function
    ''' <summary>
    ''' Returns True when the trimmed mUContrib equals one of the 27 values tested in the nested
    ''' conditions below, and False otherwise.
    ''' </summary>
    Public Function xVerifyUser(ByVal mUContrib, ByVal mUCountry, ByVal mUCompany, ByVal mUSigla)
        Dim mCfr
        If Trim(mUContrib) <> "501402926" Then
            If Trim(mUContrib) <> "500663262" Then
                If Trim(mUContrib) <> "504509659" Then
                    If Trim(mUContrib) <> "504543768" Then
                        If Trim(mUContrib) <> "505329646" Then
                            If Trim(mUContrib) <> "505386569" Then
                                If Trim(mUContrib) <> "502884347" Then
                                    If Trim(mUContrib) <> "505306913" Then
                                        If Trim(mUContrib) <> "500211450" Then
                                            If Trim(mUContrib) <> "509884598" Then
                                                If Trim(mUContrib) <> "502012595" Then
                                                    If Trim(mUContrib) <> "500782482" Then
                                                        If Trim(mUContrib) <> "500344647" Then
                                                            If Trim(mUContrib) <> "502363819" Then
                                                                If Trim(mUContrib) <> "505921049" Then
                                                                    If Trim(mUContrib) <> "505420309" Then
                                                                        If Trim(mUContrib) <> "505833590" Then
                                                                            If Trim(mUContrib) <> "508578060" Then
                                                                                If Trim(mUContrib) <> "100000002" Then
                                                                                    If Trim(mUContrib) <> "503609714" Then
                                                                                        If Trim(mUContrib) <> "500482454" Then
                                                                                            If Trim(mUContrib) <> "508652863" Then
                                                                                                If Trim(mUContrib) <> "200000003" Then
                                                                                                    If Trim(mUContrib) <> "509687504" Then
                                                                                                        If Trim(mUContrib) <> "503193429" Then
                                                                                                            If Trim(mUContrib) <> "5417145947" Then
                                                                                                                If Trim(mUContrib) <> "509991777" Then
                                                                                                                    ' mCfr is set only when the value differed from
                                                                                                                    ' every listed number; otherwise it stays Empty and
                                                                                                                    ' the result below is True.
                                                                                                                    mCfr = "n"
                                                                                                                End If
                                                                                                            End If
                                                                                                        End If
                                                                                                    End If
                                                                                                End If
                                                                                            End If
                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        If mCfr = "n" Then
            xVerifyUser = False
        Else
            xVerifyUser = True
        End If
        Exit Function
    End Function
    ''' <summary>
    ''' Sets mWordInstalled, mOutlookInstalled and mExcelInstalled to "1" when the matching ProgID
    ''' key exists under HKEY_CLASSES_ROOT, closing each key after the check. The flags are never
    ''' cleared here, so an absent key leaves whatever value the flag already held.
    ''' </summary>
    Public Function xTestApplicationsInstalled()
        Dim mKey As RegistryKey
        mKey = Registry.ClassesRoot.OpenSubKey("word.application")
        If Not mKey Is Nothing Then
            mWordInstalled = "1"
            mKey.Close()
        End If
        mKey = Registry.ClassesRoot.OpenSubKey("outlook.application")
        If Not mKey Is Nothing Then
            mOutlookInstalled = "1"
            mKey.Close()
        End If
        mKey = Registry.ClassesRoot.OpenSubKey("excel.application")
        If Not mKey Is Nothing Then
            mExcelInstalled = "1"
            mKey.Close()
        End If
    End Function
    ''' <summary>
    ''' Writes an amount in Portuguese words with Euros and Cêntimos into mExtenso and returns it.
    ''' Amounts above 99,999,999 are copied into mExtenso unchanged, and the function exits without
    ''' a return value. Otherwise up to eight integer digits are mapped to words and joined with " E
    ''' ", after which a chain of replacements fixes teens, MIL, CEM and million forms. For example,
    ''' 1234.56 gives "Mil Duzentos e Trinta e Quatro Euros e Cinquenta e Seis Cêntimos".
    ''' </summary>
    Public Function toWords(ByVal mNumero)
        Dim mTarget
        Dim mMoeda_singular, mMoeda_plural
        mMoeda_singular = "Euros"
        mMoeda_plural = "Cêntimos"
        If mNumero > 99999999 Then
            mExtenso = mNumero
            Exit Function
        End If
        ' Formatting fixes exactly two decimals, so the last two characters are always the cents
        ' that Right(mNumero, 2) reads later.
        mNumero = Format(mNumero, "########0.00")
        ' Each table entry is 13 characters: a digit followed by its word padded to 12. InStr
        ' finds the digit, and Mid from the next position for 12 characters, then Trim, yields the
        ' word. Zero is absent, so a 0 digit gives an empty word that is skipped when joining.
        Const mCentena As String = "1UM          2DOIS        3TRÊS        4QUATRO      5CINCO       6SEIS        7SETE        8OITO        9NOVE        "
        Const mDezena As String = "1DEZ         2VINTE       3TRINTA      4QUARENTA    5CINQUENTA   6SESSENTA    7SETENTA     8OITENTA     9NOVENTA     "
        Const mCentena100 As String = "1CENTO       2DUZENTOS    3TREZENTOS   4QUATROCENTOS5QUINHENTOS  6SEISCENTOS  7SETECENTOS  8OITOCENTOS  9NOVECENTOS  "
        Dim mUni, mDez, mCent, mMilUni, mMilDez, mMilCent, mMilhaoUni, mMilhaoDez
        Dim mExtSTR, mExtExt, mExt, mExtMil, mExtDezMil, mExtCentMil, mExtMilhao, mExtDezMilhao
        Dim mAlgarismo, mTamanho
        Dim mUniAlgarismo, mDezialgarismo, mCentAlgarismo, mMilUniAlgarismo, mMilDezAlgarismo, mMilCentAlgarismo, mMilhaoUniAlgarismo, mMilhaoDezAlgarismo
        mExtenso = ""
        mUni = ""
        mDez = ""
        mCent = ""
        mMilUni = ""
        mMilDez = ""
        mMilCent = ""
        mMilhaoUni = ""
        mMilhaoDez = ""
        mExtSTR = ""
        mExtExt = ""
        mExt = ""
        mExtMil = ""
        mExtDezMil = ""
        mExtCentMil = ""
        mExtMilhao = ""
        mExtDezMilhao = ""
        'Primeiro Grupo -----------------------------------------
        mAlgarismo = LTrim(Str(Int(mNumero)))
        ' Digits are counted from the right, so position mTamanho - k holds the digit worth 10^k;
        ' for 1234, mTamanho is 4 and the units digit 4 sits at position 4.
        mTamanho = Len(mAlgarismo)
        If mTamanho > 0 Then
            mUni = Mid(mAlgarismo, mTamanho - 0, 1)
            mUniAlgarismo = InStr(mCentena, mUni)
            If mUniAlgarismo = 0 Then
                mExtSTR = ""
            Else
                mExtSTR = Trim(Mid(mCentena, mUniAlgarismo + 1, 12))
            End If
        End If
        If mTamanho > 1 Then
            mDez = Mid(mAlgarismo, mTamanho - 1, 1)
            mDezialgarismo = InStr(mDezena, mDez)
            If mDezialgarismo = 0 Then
                mExtExt = ""
            Else
                mExtExt = Trim(Mid(mDezena, mDezialgarismo + 1, 12))
            End If
        End If
        If mTamanho > 2 Then
            mCent = Mid(mAlgarismo, mTamanho - 2, 1)
            mCentAlgarismo = InStr(mCentena100, mCent)
            If mCentAlgarismo = 0 Then
                mExt = ""
            Else
                mExt = Trim(Mid(mCentena100, mCentAlgarismo + 1, 12))
            End If
        End If
        'Segundo Grupo
        If mTamanho > 3 Then
            ' Digits four to six from the right are the thousands units, tens and hundreds, looked
            ' up in the same three tables as the first group.
            mMilUni = Mid(mAlgarismo, mTamanho - 3, 1)
            mMilUniAlgarismo = InStr(mCentena, mMilUni)
            If mMilUniAlgarismo = 0 Then
                mExtMil = ""
            Else
                mExtMil = Trim(Mid(mCentena, mMilUniAlgarismo + 1, 12))
            End If
        End If
        If mTamanho > 4 Then
            mMilDez = Mid(mAlgarismo, mTamanho - 4, 1)
            mMilDezAlgarismo = InStr(mDezena, mMilDez)
            If mMilDezAlgarismo = 0 Then
                mExtDezMil = ""
            Else
                mExtDezMil = Trim(Mid(mDezena, mMilDezAlgarismo + 1, 12))
            End If
        End If
        If mTamanho > 5 Then
            mMilCent = Mid(mAlgarismo, mTamanho - 5, 1)
            mMilCentAlgarismo = InStr(mCentena100, mMilCent)
            If mMilCentAlgarismo = 0 Then
                mExtCentMil = ""
            Else
                mExtCentMil = Trim(Mid(mCentena100, mMilCentAlgarismo + 1, 12))
            End If
        End If
        ' Digits seven and eight are the millions units and tens; no ninth digit can occur because
        ' of the limit checked at the start.
        If mTamanho > 6 Then
            mMilhaoUni = Mid(mAlgarismo, mTamanho - 6, 1)
            mMilhaoUniAlgarismo = InStr(mCentena, mMilhaoUni)
            If mMilhaoUniAlgarismo = 0 Then
                mExtMilhao = ""
            Else
                mExtMilhao = Trim(Mid(mCentena, mMilhaoUniAlgarismo + 1, 12))
            End If
        End If
        If mTamanho > 7 Then
            mMilhaoDez = Mid(mAlgarismo, mTamanho - 7, 1)
            mMilhaoDezAlgarismo = InStr(mDezena, mMilhaoDez)
            If mMilhaoDezAlgarismo = 0 Then
                mExtDezMilhao = ""
            Else
                mExtDezMilhao = Trim(Mid(mDezena, mMilhaoDezAlgarismo + 1, 12))
            End If
        End If
        mExtenso = ""
        ' The whole values 1 and 1000000 get fixed phrases; every other amount is assembled from
        ' the highest digit down.
        If mNumero = 1 Then
            mExtenso = "UM " & mMoeda_singular
        ElseIf mNumero = 1000000 Then
            mExtenso = "UM MILHÃO DE " & mMoeda_singular
        Else
            'Grupo de milhões -------------------------
            If mTamanho > 7 Then mExtenso = mExtDezMilhao 'Dezenas de milhões
            If mTamanho > 6 Then 'Milhões------------
                If mExtMilhao = "UM" And mTamanho = 6 Then
                    mExtenso = "UM MILHÃO"
                Else
                    If Len(Trim(mExtenso)) <> 0 Then
                        mExtenso = mExtenso & IIf(Len(Trim(mExtMilhao)) <> 0, " E " & mExtMilhao, "") & " MILHÕES"
                    Else
                        mExtenso = mExtMilhao & " MILHÕES"
                    End If
                End If
            End If
            ' Each part is added only when its word is non-empty, with " E " in front when text
            ' already exists, so zero digits add nothing.
            If mTamanho > 5 Then 'Centenas de milhares
                If Len(Trim(mExtCentMil)) <> 0 Then
                    If Len(Trim(mExtenso)) <> 0 Then mExtenso = mExtenso & " E "
                    mExtenso = mExtenso & mExtCentMil
                End If
            End If
            'Grupo dos milhares -----------------------
            If mTamanho > 4 Then 'Dezenas de milhares
                If Len(Trim(mExtDezMil)) <> 0 Then
                    If Len(Trim(mExtenso)) <> 0 Then mExtenso = mExtenso & " E "
                    mExtenso = mExtenso & mExtDezMil
                End If
            End If
            If mTamanho > 3 Then 'Milhares
                If Len(Trim(mExtMil)) <> 0 Then
                    If Len(Trim(mExtenso)) <> 0 Then mExtenso = mExtenso & " E "
                    mExtenso = mExtenso & mExtMil
                End If
            End If
            If mTamanho > 2 Then  'Centenas
                ' Only exactly 100 says CEM here; any other hundreds digit of 1 keeps CENTO.
                If mNumero = 100 Then mExt = "CEM"
                ' Once any higher part exists, " MIL " is inserted before the hundreds word, even
                ' when that part is millions; the replacements below repair that case.
                If Len(Trim(mExtenso)) <> 0 Then
                    mExtenso = mExtenso & " MIL "
                End If
                If Len(Trim(mExt)) <> 0 Then mExtenso = mExtenso & mExt
            End If
            'Grupo das unidades -----------------------------
            If mTamanho > 1 Then 'Dezenas
                If Len(Trim(mExtExt)) <> 0 Then
                    If Len(Trim(mExtenso)) <> 0 Then mExtenso = mExtenso & " E "
                    mExtenso = mExtenso & mExtExt
                End If
            End If
            If mTamanho > 0 Then 'Unidades
                If Len(Trim(mExtSTR)) <> 0 Then
                    If Len(Trim(mExtenso)) <> 0 Then mExtenso = mExtenso & " E "
                    mExtenso = mExtenso & mExtSTR
                End If
            End If
            mExtenso = mExtenso & " " & mMoeda_singular
        End If
        'Cêntimos -------------------------------------------
        mTarget = ""
        ' Cents come from the last two characters of the formatted amount, read as tens and units
        ' with the same tables; "00" produces no cents part.
        mAlgarismo = Right(mNumero, 2)
        mTamanho = Len(mAlgarismo)
        If mTamanho > 0 Then
            mUni = Mid(mAlgarismo, mTamanho - 0, 1)
            mUniAlgarismo = InStr(mCentena, mUni)
            If mUniAlgarismo = 0 Then
                mExtSTR = ""
            Else
                mExtSTR = Trim(Mid(mCentena, mUniAlgarismo + 1, 12))
            End If
        End If
        If mTamanho > 1 Then
            mDez = Mid(mAlgarismo, mTamanho - 1, 1)
            mDezialgarismo = InStr(mDezena, mDez)
            If mDezialgarismo = 0 Then
                mExtExt = ""
            Else
                mExtExt = Trim(Mid(mDezena, mDezialgarismo + 1, 12))
            End If
        End If
        If mTamanho > 1 Then
            If Len(Trim(mExtExt)) <> 0 Then
                mTarget = mExtExt
            End If
        End If
        If mTamanho > 0 Then
            If Len(Trim(mExtSTR)) <> 0 Then
                If Len(Trim(mTarget)) <> 0 Then mTarget = mTarget & " E "
                mTarget = mTarget & mExtSTR
            End If
        End If
        ' A non-empty cents phrase gets the mMoeda_plural label and is joined to the euros with "
        ' E ", giving for 56 cents "CINQUENTA E SEIS Cêntimos".
        If Len(Trim(mTarget)) <> 0 Then
            mTarget = mTarget & " " & mMoeda_plural
            mExtenso = mExtenso & " E " & mTarget
        End If
        ' Teens come out of the digit-by-digit build as "DEZ E <unit>", and these replacements
        ' turn them into single words. For example, 15 becomes "DEZ E CINCO" and then "QUINZE", in
        ' the thousands and cents groups alike.
        mExtenso = Replace(mExtenso, "DEZ E UM", "ONZE") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "DEZ E DOIS", "DOZE") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "DEZ E TRÊS", "TREZE") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "DEZ E QUATRO", "QUATORZE") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "DEZ E CINCO", "QUINZE") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "DEZ E SEIS", "DEZASEIS") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "DEZ E SETE", "DEZASETE") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "DEZ E OITO", "DEZOITO") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "DEZ E NOVE", "DEZANOVE") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "ONZE MILHÃO", "ONZE MILHÕES", 1, 1, CompareMethod.Text)
        ' For 2000500 the build gives "DOIS MILHÕES MIL QUINHENTOS Euros". This line makes it
        ' "DOIS MILHÕES E QUINHENTOS", the later "MILHÕES E" replacement leaves a double space,
        ' and the double-space pass yields "DOIS MILHÕES QUINHENTOS Euros".
        mExtenso = Replace(mExtenso, "MILHÕES MIL", "MILHÕES E") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "MILHÃO MIL", "MILHÃO E") 'corree pluralizaes
        ' Drops the leading UM before MIL, so 1234 reads "MIL DUZENTOS..."; this also strips UM
        ' after compound words, which the replacements below restore.
        mExtenso = Replace(mExtenso, "UM MIL ", "MIL ") 'corree pluralizaes
        If Left(mExtenso, 11) = "UM MILHÕES " Then mExtenso = "UM MILHÃO " & Mid(mExtenso, 12) 'corree pluralizaes
        mExtenso = Replace(mExtenso, "MILHÃO E", "MILHÃO ") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "MILHÕES E", "MILHÕES ") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "CENTO MIL", "CEM MIL") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "CENTO E MIL", "CEM E UM MIL") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "DEZ E MIL", "ONZE MIL") 'corree pluralizaes
        ' For 21000 the build gives "VINTE E UM MIL  Euros". The earlier UM MIL replacement turned
        ' it into "VINTE E MIL", this line restores "VINTE E UM MIL", and the double space is
        ' collapsed next.
        mExtenso = Replace(mExtenso, "VINTE E MIL", "VINTE E UM MIL") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "TRINTA E MIL", "TRINTA E UM MIL") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "ENTA E MIL", "ENTA E UM MIL") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "DEZ E MILHÕES", "DEZ MILHÕES") 'corree pluralizaes
        mExtenso = Replace(mExtenso, "MIL CENTO " & mMoeda_singular, "MIL E CEM " & mMoeda_singular) 'corree pluralizaes
        mExtenso = Replace(mExtenso, "  ", " ") 'corree pluralizaes
        ' ProperCase capitalises every word; the next replacement lowers only the " E " connector
        ' back to " e ".
        mExtenso = StrConv(mExtenso, VbStrConv.ProperCase)
        mExtenso = Replace(mExtenso, " E ", " e ")
        toWords = mExtenso
    End Function
    ''' <summary>
    ''' Opens the table at path FileId in the mode named by w_useind: "SHARE" for read-only,
    ''' "EXCLUSIVE", or "RW" for read-write. It returns the nonzero result of sx_Use. The alias is
    ''' the name after the final backslash when that name has 6 to 8 characters; for example,
    ''' "C:\DATA\PCFCNF" has its backslash seventh from the end, giving alias "PCFCNF". An unset or
    ''' empty FileId is refused with a message.
    ''' </summary>
    Public Function XUSE(ByVal FileId As Object, ByVal w_useind As Object)
        Dim wAlias As Object
        If FileId = Nothing Then
            MsgBox("Tentativa de abrir um ficheiro com o FileId não definido!", MsgBoxStyle.Critical, mSystemName)
            Exit Function
        End If
        'Selecção do Nível de Erro
        Dim mErrLevel As Object
        ' The sx_ error level is set higher in the development environment than anywhere else.
        If mEnvironment = "Desenvolvimento" Then
            mErrLevel = sx_ErrorLevel(2)
        Else
            mErrLevel = sx_ErrorLevel(0)
        End If
        ' From here on, any runtime error jumps to errop, which reports it and resumes at the
        ' following statement.
        On Error GoTo errop
        If Mid(Trim(FileId), Len(FileId) - 6, 1) = "\" Then
            wAlias = Right(FileId, 6)
        ElseIf Mid(Trim(FileId), Len(FileId) - 7, 1) = "\" Then
            wAlias = Right(FileId, 7)
        ElseIf Mid(Trim(FileId), Len(FileId) - 8, 1) = "\" Then
            wAlias = Right(FileId, 8)
        Else
            ' A name of any other length leaves wAlias unset and only shows a message; the open
            ' attempts below still run.
            MsgBox("Erro: FileId não standard: " & FileId & ", alias:" & wAlias)
        End If
        'Gerir a contenção das tentativas de abertura de qualquer ficheiro:
        Dim CurrStatus As Object
        Dim StatusCode As Object
        CurrStatus = 0
        rc = 0
        ' Makes up to ten attempts, 500 ms apart, while sx_Use returns 0, so a table that cannot
        ' be opened delays the caller about five seconds before the fallback below.
        Do While rc = 0 And CurrStatus < 10
            Select Case w_useind
                Case "SHARE"
                    StatusCode = OPEN_READONLY
                    rc = sx_Use(FileId, wAlias, OPEN_READONLY, SDEFOX)
                Case "EXCLUSIVE"
                    StatusCode = OPEN_EXCLUSIVE
                    rc = sx_Use(FileId, wAlias, OPEN_EXCLUSIVE, SDEFOX)
                Case "RW"
                    StatusCode = OPEN_READWRITE
                    'gerir situação multi-utilizador
                    If sx_OpenStatus("PCFCNF", w_useind, SDEFOX) = 1 Then
                        StatusCode = OPEN_READONLY
                        rc = sx_Use(FileId, wAlias, OPEN_READWRITE, SDEFOX)
                    Else
                        StatusCode = OPEN_READWRITE
                        rc = sx_Use(FileId, wAlias, OPEN_READWRITE, SDEFOX)
                    End If
            End Select
            CurrStatus = CurrStatus + 1
            If rc = 0 Then System.Threading.Thread.Sleep(500)
        Loop
        ' When every attempt fails and the .dbf exists, the path, mode and alias are stored in
        ' mFileid, mUseind and mAlias, and AbreFicheiro is shown modally. If the file is absent,
        ' the user is pointed to the database location utility and End stops the application.
        If rc = 0 Then
            If System.IO.File.Exists(FileId & ".dbf") = True Then
                mFileid = FileId
                mUseind = w_useind
                mAlias = wAlias
                Dim my_form As AbreFicheiro = New AbreFicheiro()
                my_form.ShowDialog()
            Else
                MsgBox("Não consegue abrir o ficheiro " & FileId & Chr(13) & Chr(10) & "Tente o mapeamento em Utilitários/Localização da Base de Dados!", MsgBoxStyle.Critical)
                End
            End If
        Else
            ' On success both settings are called with -1, VB's True, for the newly opened table
            ' before its handle is returned.
            sx_SetTranslate(-1)
            sx_SetDeleted(-1)
            Return rc
        End If
        Exit Function
errop:
        ' Resume Next continues after the failing statement, so XUSE carries on after this message
        ' instead of stopping.
        MsgBox("Erro de base de dados. Por favor avise a Beldavel." & Chr(13) & Chr(10) & FileId & Chr(13) & Chr(10) & rc, MsgBoxStyle.Critical)
        Resume Next
    End Function
    ''' <summary>
    ''' Looks up the note for a type and key in PCFMEM by seeking Tipo + Chave under the PCFMEM1
    ''' order. If found, mNotesText gets the trimmed memo and mNotesRecord its record number;
    ''' otherwise they get empty text and 0. mOrigNotes keeps a copy of the loaded text, and the
    ''' table is closed before returning.
    ''' </summary>
    Public Function xGetNotes(ByVal Tipo, ByVal Chave)
        XUSE(fPCFMEM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMEM1"))
        sx_Seek(Tipo + Chave)
        If Not sx_Eof() Then
            mNotesText = Trim(sx_GetMemo("A_MEMO", 0))
            mNotesRecord = sx_RecNo()
        Else
            mNotesText = ""
            mNotesRecord = 0
        End If
        sx_Close()
        mNotesText = Trim(mNotesText)
        mOrigNotes = mNotesText
    End Function
    ''' <summary>
    ''' Saves Texto as the note for Tipo and Chave, seeking the same combined key as xGetNotes so
    ''' both address one record. A missing key appends a blank record, which becomes the one filled
    ''' below. If the record lock fails, nothing is written and no message appears; the table is
    ''' closed either way.
    ''' </summary>
    Public Function xSaveNotes(ByVal Tipo, ByVal Chave, ByVal Texto)
        XUSE(fPCFMEM, "RW")
        sx_SetOrder(sx_TagArea("PCFMEM1"))
        sx_Seek(Tipo + Chave)
        If sx_Eof() Then
            sx_AppendBlank()
        End If
        If sx_Rlock(sx_RecNo) Then
            sx_PutString("A_TYPE", Tipo)
            sx_PutString("A_CHAVE", Chave)
            sx_PutMemo("A_MEMO", Texto)
            sx_Commit()
            sx_Unlock(sx_RecNo)
        End If
        sx_Close()
    End Function
    ''' <summary>
    ''' Maps the first eight characters of x_pass one by one: a character's position in w_abc
    ''' selects the character at that position in w_abc1, and the result is left in w_password.
    ''' Characters absent from w_abc add nothing. Past the end of a shorter input, Mid yields an
    ''' empty string, for which InStr returns its start value 1, so the first character of w_abc1 is
    ''' added as padding.
    ''' </summary>
    Public Function xPass(ByVal x_pass)
        Dim mYC As Object, mYC1 As Object, mChar1 As Object
        Dim counter As Integer
        Dim w_abc As String, w_abc1 As String
        'Enabled password
        w_abc = " 1234567890QWERTYUIOPASDFGHJKLÇZXCVBNM "
        w_abc1 = ")MNBVCXZÇLKJHGFDSAPOIUYTREWQ0987654321 "
        w_password = ""
        For counter = 1 To 8
            mYC1 = Mid(x_pass, counter, 1)
            mYC = InStr(1, w_abc, mYC1)
            If mYC > 0 Then
                mChar1 = Mid(w_abc1, mYC, 1)
            Else
                mChar1 = ""
            End If
            w_password = w_password & mChar1
        Next counter
    End Function
End Module
