' Holds module-wide state for client balances, ageing totals and monthly report arrays, plus
' routines that work on FoxPro tables through ApolloAPI. xProfileUpd inserts or updates an
' operator's row in PCFOPP and records the current module code in a column picked by module group.
' xCreatePCFOPP rebuilds that table and the index xProfileUpd seeks on. xDescon resolves a unit
' price and four discount rates through a chain of PCFDES seeks, writing the results to shared
' variables rather than returning them. xPrintFichaCli builds temporary client files, sets the
' shared report settings, then opens the print dialog.
Partial Module Lasernet2

#Region "Variables"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' Variáveis globais dos CLIENTES
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Public zCliCode, zCliName, zContact, zVAT, zAddr, zPhone, zFax, zEmail, zCliStatus, zRemarks, zClass, zRegion, zVend, zType, zWarn, zWeb As Object
    Public zFornCode, zFornName, zFactLastYear, zPlafond, zPlafInt, zTotNaoVencido, zTotAtrazado, zDisponivel, zTotEncPendentes As Object
    Public zCredit, zTotGuias, zAverage As Object
    Public xFactLastYear, xPlafond, xPlafInt, xTotNaoVencido, xTotAtrazado As Object
    Public xLetras1, xLetras2 As Object
    Public xDisponivel, xTotEncPendentes, xCredit, xTotGuias, xAverage As Object
    Public xLetrasTotal As String
    Public zPlafond2, zPlafInt2, zTotNaoVencido2, zTotAtrazado2 As Object
    Public zDisponivel2, zCredit2 As Object
    Public xPlafond2, xPlafInt2, xTotNaoVencido2, xTotAtrazado2 As Object
    Public xDisponivel2, xCredit2 As Object
    Public xStatus As Object
    Public mLucro, mVendaMat, mVendaMO, mCustoMat, mCustoMO, mVendaTot2, mCustoTot2 As Double

    ''' <summary>
    ''' Paths shared by the routines below; xCreatePCFOPP declares its own local mfile3, which hides
    ''' this field inside that function.
    ''' </summary>
    Private w_file, w_file1, w_file2, mfile3 As String

    ''' <summary>
    ''' Each array is declared with upper bound 11, so it holds twelve slots, indexed 0 to 11.
    ''' </summary>
    Public Mes1(11) As Object, Mes2(11) As Object, Mes3(11) As Object
    Public MMM1(11) As Object, MMM2(11) As Object, MMM3(11) As Object
    Public Tri1(11) As Object, Tri2(11) As Object, Tri3(11) As Object
    Public QQQ1(11) As Object, QQQ2(11) As Object, QQQ3(11) As Object

    ''' <summary>
    ''' Tot1 has three slots (0 to 2) and TTT1 has two (0 to 1).
    ''' </summary>
    Public Tot1(2) As Object, TTT1(1) As Object
    Public TTT3 As Double
    Public Ano1(11) As Object, Ano2(11) As Object, Ano3(11) As Object
    Public nFactCorr, nFact3060, nFact6090, nFactOver, nFactTotal As Double
    Public nPreDatCorr, nPreDat3060, nPreDat6090, nPreDatOver, nPreDatTotal As Double
    Public nLetras, nLetras2, mTot2, mTot3, mTot4, mTot5, mTotT As Double
    Public xFactCorr, xFact3060, xFact6090, xFactOver, xFactTotal As String
    Public xPreDatCorr, xPreDat3060, xPreDat6090, xPreDatOver, xPreDatTotal As String
    Public xTot2, xTot3, xTot4, xTot5, xTotT As String

#End Region

#Region "Profile Update Function"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' Actualiza o ficheiro PCFOPP - Permissões
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Public Function xProfileUpd()
        ' Closes every open work area first, so the ApolloAPI calls that follow act on the PCFOPP
        ' table opened read-write by XUSE.
        ApolloAPI.sx_CloseAll()
        XUSE(Dranovik1.fPCFOPP, "RW")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFOPP"))
        ApolloAPI.sx_GoTop()
        ' Seeks the operator code on the PCFOPP tag. When it is not found, EOF is nonzero and a
        ' blank record is appended, which becomes the current record.
        ApolloAPI.sx_Seek(mOper)
        If ApolloAPI.sx_Eof <> 0 Then
            ApolloAPI.sx_AppendBlank()
        End If

        ' Locks the current record before writing, whether it was found by the seek or just
        ' appended.
        ApolloAPI.sx_Rlock(ApolloAPI.sx_RecNo)
        ApolloAPI.sx_PutString("O_OPER", mOper)
        ApolloAPI.sx_PutString("O_NAME", mOperName)

        ' The module code goes into one column, chosen by its group. For a code that is not
        ' listed, only O_OPER and O_NAME are written.
        Select Case mModulo
            Case "PCF180", "PCFL80", "PCFK80", "PCF580", "PCF590", "PCFS80", "PCF280", "PCFF80", "PCF770", "PCF780"
                ApolloAPI.sx_PutString("O_GARTAREL", mModulo)
            Case "PCFOPE", "PCFLOG", "PCFMNU", "PCFINV"
                ApolloAPI.sx_PutString("O_WELNORIA", mModulo)
            Case "PCF232", "PCFTRS", "PCF485", "PCF486", "PCF480"
                ApolloAPI.sx_PutString("O_PCF04", mModulo)
            Case "PCFR80", "PCFR72", "PCFR32", "PCFR63"
                ApolloAPI.sx_PutString("O_PCF07", mModulo)
        End Select

        ' Commits the writes before closing, so the new or changed row is stored.
        ApolloAPI.sx_Commit()
        ApolloAPI.sx_CloseAll()
    End Function

    Public Function xCreatePCFOPP()
        Dim n_indexes As Integer
        Dim rc As Object
        Dim mfile3 As Object
        w_file = mPath3 & "PCFOPP.DBF"
        mfile3 = mPath3 & "PCFOPP.CDX"
        ' Removes the old CDX so the index is rebuilt from scratch below. File.Delete raises no
        ' error when the file is already absent.
        System.IO.File.Delete(mfile3)
        ' 23 equals the number of fields defined below.
        n_indexes = 23
        rc = ApolloAPI.sx_CreateNew(w_file, "PCFOPP", SDEFOX, n_indexes)
        ApolloAPI.sx_CreateField("O_OPER", "C", 4, 0)
        ApolloAPI.sx_CreateField("O_NAME", "C", 35, 0)
        ApolloAPI.sx_CreateField("O_PC", "C", 50, 0)
        ApolloAPI.sx_CreateField("O_PHOTO", "C", 254, 0)
        ApolloAPI.sx_CreateField("O_SUPP_INV", "C", 1, 0)
        ' O_GARTAREL, O_WELNORIA, O_PCF04 and O_PCF07 are the columns xProfileUpd writes. Their
        ' width of 8 holds the six-character module codes.
        ApolloAPI.sx_CreateField("O_GARTAREL", "C", 8, 0)
        ApolloAPI.sx_CreateField("O_PCF01FLT", "C", 12, 0)
        ApolloAPI.sx_CreateField("O_PCF02", "C", 8, 0)
        ApolloAPI.sx_CreateField("O_PCF02FLT", "C", 12, 0)
        ApolloAPI.sx_CreateField("O_PCF03", "C", 8, 0)
        ApolloAPI.sx_CreateField("O_PCF03FLT", "C", 12, 0)
        ApolloAPI.sx_CreateField("O_PCF04", "C", 8, 0)
        ApolloAPI.sx_CreateField("O_PCF04FLT", "C", 12, 0)
        ApolloAPI.sx_CreateField("O_PCF05", "C", 8, 0)
        ApolloAPI.sx_CreateField("O_PCF05FLT", "C", 12, 0)
        ApolloAPI.sx_CreateField("O_WELNORIA", "C", 8, 0)
        ApolloAPI.sx_CreateField("O_PCF06FLT", "C", 12, 0)
        ApolloAPI.sx_CreateField("O_PCF07", "C", 8, 0)
        ApolloAPI.sx_CreateField("O_PCF07FLT", "C", 12, 0)
        ApolloAPI.sx_CreateField("O_PCF08", "C", 8, 0)
        ApolloAPI.sx_CreateField("O_PCF08FLT", "C", 12, 0)
        ApolloAPI.sx_CreateField("O_PCF09", "C", 8, 0)
        ApolloAPI.sx_CreateField("O_PCF09FLT", "C", 12, 0)
        ApolloAPI.sx_CreateExec()
        ApolloAPI.sx_Close()

        ' Reopens the new table exclusively to build the single O_OPER tag named PCFOPP, which
        ' xProfileUpd selects for its seek.
        rc = ApolloAPI.sx_Use(w_file, "PCFOPP", OPEN_EXCLUSIVE, SDEFOX)
        rc = ApolloAPI.sx_IndexTag(mfile3, "PCFOPP", "O_OPER")
        ApolloAPI.sx_Close()
    End Function
#End Region

#Region "Client Discounts Functions"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' Devolve o conjunto de Descontos/Promoções dos Produtos a orçamentar
    ''' Relacionadas com o cliente em questâo
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Public Function xDescon(ByVal mCLIFOR, ByVal mEntidade, ByVal mProduct)
        ' "N" means no net-price match has been found yet. "S" means one of the four product slots
        ' matched.
        Dim xProd As Object = "N"
        XUSE(Dranovik1.fPCFDES, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFDES1"))
        ' The key joins the client/supplier flag, the entity code and "LIQ" to find that entity's
        ' net-price record.
        ApolloAPI.sx_Seek(mCLIFOR + mEntidade + "LIQ")
        If Not ApolloAPI.sx_Eof Then
            ' This is a prefix match. The trimmed D_PROD1 is compared with that many leading
            ' characters of mProduct, so "AB12" matches "AB1234", and a blank slot is skipped. The
            ' first slot that matches sets mUnit.
            If Trim(ApolloAPI.sx_GetString("D_PROD1")) = Mid(mProduct, 1, Len(Trim(ApolloAPI.sx_GetString("D_PROD1")))) And Len(Trim(ApolloAPI.sx_GetString("D_PROD1"))) <> 0 Then
                mUnit = ApolloAPI.sx_GetDouble("D_PRE1")
                xProd = "S"
            ElseIf Trim(ApolloAPI.sx_GetString("D_PROD2")) = Mid(mProduct, 1, Len(Trim(ApolloAPI.sx_GetString("D_PROD2")))) And Len(Trim(ApolloAPI.sx_GetString("D_PROD2"))) <> 0 Then
                mUnit = ApolloAPI.sx_GetDouble("D_PRE2")
                xProd = "S"
            ElseIf Trim(ApolloAPI.sx_GetString("D_PROD3")) = Mid(mProduct, 1, Len(Trim(ApolloAPI.sx_GetString("D_PROD3")))) And Len(Trim(ApolloAPI.sx_GetString("D_PROD3"))) <> 0 Then
                mUnit = ApolloAPI.sx_GetDouble("D_PRE3")
                xProd = "S"
            ElseIf Trim(ApolloAPI.sx_GetString("D_PROD4")) = Mid(mProduct, 1, Len(Trim(ApolloAPI.sx_GetString("D_PROD4")))) And Len(Trim(ApolloAPI.sx_GetString("D_PROD4"))) <> 0 Then
                mUnit = ApolloAPI.sx_GetDouble("D_PRE4")
                xProd = "S"
            End If
        End If

        Dim xyy
        ' When no net price applies, the lookup falls back in order: the exact discount code, then
        ' the entity's "***" wildcard record, then a class-wide record.
        If xProd = "N" Then

            ApolloAPI.sx_Seek(mCLIFOR + mEntidade + mDesctCd)
            If ApolloAPI.sx_Eof <> 0 Then
                ApolloAPI.sx_Seek(mCLIFOR + mEntidade + "***")
                If Not ApolloAPI.sx_Eof Then
                    xyy = "Y"
                Else
                    ' This key joins mCLIFOR, "***", the client class, three spaces and the
                    ' discount code.
                    ApolloAPI.sx_Seek(mCLIFOR + "***" + mCliClass + Space(3) + mDesctCd)
                    If Not ApolloAPI.sx_Eof Then
                        xyy = "Y"
                    End If
                End If
            Else
                xyy = "Y"
            End If
        End If
        ' A discount record was found, so its four rates are loaded. D_NIVEL then picks the price
        ' level: "A" keeps mUnit, "B" to "F" copy mUnit2 to mUnit6, and any other letter leaves
        ' mUnit unchanged.
        If xyy = "Y" Then
            mDesct1 = ApolloAPI.sx_GetDouble("D_DESCT")
            mDesct2 = ApolloAPI.sx_GetDouble("D_DESCT2")
            mDesct3 = ApolloAPI.sx_GetDouble("D_DESCT3")
            mDesct4 = ApolloAPI.sx_GetDouble("D_DESCT4")
            If ApolloAPI.sx_GetString("D_NIVEL") = "A" Then
                mUnit = mUnit
            ElseIf ApolloAPI.sx_GetString("D_NIVEL") = "B" Then
                mUnit = mUnit2
            ElseIf ApolloAPI.sx_GetString("D_NIVEL") = "C" Then
                mUnit = mUnit3
            ElseIf ApolloAPI.sx_GetString("D_NIVEL") = "D" Then
                mUnit = mUnit4
            ElseIf ApolloAPI.sx_GetString("D_NIVEL") = "E" Then
                mUnit = mUnit5
            ElseIf ApolloAPI.sx_GetString("D_NIVEL") = "F" Then
                mUnit = mUnit6
            End If
        ElseIf xProd = "S" Then
            mUnit = mUnit
            mDesct1 = 0
            mDesct2 = 0
            mDesct3 = 0
            mDesct4 = 0
        End If
        ' Closes only the current work area, which is the PCFDES table opened above.
        ApolloAPI.sx_Close()
    End Function
#End Region

#Region "Client Info Print"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' Imprime Informação Geral do Cliente
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Public Function xPrintFichaCli()
        ' The three temporary paths are stored in module fields before the create and write steps
        ' run.
        w_file = mTempFolder & "T0000GEN"
        w_file1 = mTempFolder & "T0000FCT"
        w_file2 = mTempFolder & "T0000VEN"
        xCriaTempFilesFichaCliente(w_file)
        xWriteRecordsFichaCliente()

        'Report Parameter Instructions
        mReport = mPath8 & "CR_PCFGEN.rpt"
        ' These report settings are module-level variables, so they are set before the print form
        ' is shown.
        mSubRep = "SubReport1"
        mSubRep2 = "SubReport2"
        mPrtFilter = ""
        mSubFilter = ""
        mChangeSeq = False
        mSelectedSort = ""
        mRepName = "Informação Genérica"

        ' When the report file is missing, only a message is shown. The temporary files built
        ' above stay in place.
        If Not System.IO.File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
        Else
            ' ctl is created and disposed without being shown. Only printForm is displayed, as a
            ' modal dialog, and it is disposed once it closes.
            Dim ctl As New CRPrint()
            Dim printForm As New CRPrint
            printForm.ShowDialog()
            printForm.Dispose()
            ctl.Dispose()
        End If
    End Function
#End Region


End Module
