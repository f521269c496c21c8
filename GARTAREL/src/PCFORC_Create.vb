Imports Apollo.ApolloAPI
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinStatusBar

Public Class PCFORC_Create
    Inherits System.Windows.Forms.Form

    Dim pCliCode
    Dim pCliName
    Dim pOrcam
    Dim pOrcDt
    Dim pPedeDt
    Dim pStatus
    Dim pValid
    Dim pContact
    Dim pEmail
    Dim pPhone
    Dim pPrazo
    Dim pType
    Dim pVend
    Dim pDept
    Dim pRef
    Dim pComm1
    Dim pComm2
    Dim pComm3
    Dim pTotLiq
    Dim pIVA
    Dim pMoeda
    Dim pCambio
    Dim pRound

    Dim pEmbala

    Dim pNotes
    Dim pSin, pAddr1, pAddr2, pCity, pPostal, pPtlNm, pCountry, pMethod, pResp

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub PCFORC_Create_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The configuration file is opened read-write because the counter is read and written back
        ' here, reserving the number as soon as the form loads.
        XUSE(Lasernet1.fPCFCNF, "RW")


        'GET ENCOMENDA number
        Apollo.ApolloAPI.sx_GoTop()

        Dim ex = Apollo.ApolloAPI.sx_GetString("R_ENCNUM")
        ' R_ENCNUM holds a 3-character prefix followed by a 5-digit counter; CInt throws if those
        ' five characters are not numeric.
        Dim eo = CInt(Mid(ex, 4, 5))

        ' Adding 100001 and dropping the leading digit increments and zero-pads in one step, e.g.
        ' eo = 41 gives 100042, so the suffix is "00042". At eo = 99999 the sum is 200000 and the
        ' suffix wraps to "00000".
        Dim y = Mid(ex, 1, 3) & Mid(100001 + eo, 2, 5)


        'UPDATE ENCOMENDA NUMBER
        'e_iniciais + e_ano + e_num
        sx_PutString("R_ENCNUM", y)

        ' The counter is written and the file closed before the quote file is opened by
        ' xReadOrcHeader.
        sx_Close()


        'Read Header Orcamento
        xReadOrcHeader()


        sEncNum.Text = y
        sOrcam.Text = pOrcam
        sDate.Text = pOrcDt


        sCliNm.Text = Trim(pCliName) & " (" & Trim(pCliCode) & ")"
        ' Shows the net total with two decimals and group separators, e.g. 1234567.5 shows as
        ' 1,234,567.50 under en-US settings.
        sValue.Text = Format(pTotLiq, "##,###,##0.00")
        ' This runs after xReadOrcHeader, so it replaces the next-day date set there with today.
        sPrevista.Value = Today
        sNotes.Text = pNotes
        sRef.Text = pRef

        'READ mETHODS
        sMethod.Items.Clear()
        XUSE(Lasernet1.fPCFMET, "SHARE")

        Apollo.ApolloAPI.sx_GoTop()

        Do While sx_Eof() = 0

            ' Each item is the method code, one space, then the name.
            sMethod.Items.Add(sx_GetString("C_CODE") & " " & sx_GetString("C_NAME"))
            sx_Skip(1)

        Loop


        sx_Close()


        ' Focus moves down the container chain so the client order number field gets input first.
        Me.Focus()
        GroupBox2.Focus()
        sEncCli.Focus()


    End Sub

    ''' <summary>
    ''' The warning only informs the user; the header write and item copy still run after it is
    ''' closed. The form then closes, so Desiste cannot hand back the number of the order saved.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        'SAVE ENC HEADER
        MsgBox("Ainda não está implementado", MsgBoxStyle.Critical)

        'write data from screen
        xWriteEncHeader()


        'Transfer Items Here
        xTransfereItens()
        Me.Dispose()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        'RESET Encomenda number pointer
        XUSE(Lasernet1.fPCFCNF, "RW")


        'GET ENCOMENDA number
        Apollo.ApolloAPI.sx_GoTop()

        Dim ex = Apollo.ApolloAPI.sx_GetString("R_ENCNUM")
        Dim eo = CInt(Mid(ex, 4, 5))

        ' Subtracting 2 from 100001 lowers the stored counter by one, e.g. "00042" becomes
        ' "00041". This only happens while the counter still holds the number reserved in Load.
        Dim y = Mid(ex, 1, 3) & Mid(100001 + eo - 2, 2, 5)

        'UPDATE ENCOMENDA NUMBER
        'e_iniciais + e_ano + e_num
        If Trim(ex) = Trim(sEncNum.Text) Then sx_PutString("R_ENCNUM", y)

        sx_Close()


        ' Dispose closes the form without an OK result.
        Me.Dispose()

    End Sub


    Function xReadOrcHeader()

        XUSE(Lasernet1.fPCFORC, "RW")

        Dim n


        sx_SetOrder(sx_TagArea("PCFORC1")) : sx_Seek(mOrcam) ' the quote chosen in PCF132

        pCliCode = sx_GetString("K_CLIENT")   ' Client Code
        pCliName = sx_GetString("K_NAME")     ' Client Name
        pOrcam = sx_GetString("K_ORCAM")     ' Order No. (automatic)
        pOrcDt = xx_GetDateString("K_ORC_DT")     ' Order Date
        pPedeDt = xx_GetDateString("K_PEDE_DT")     ' Expected Delivery Date
        pStatus = sx_GetString("K_STATUS")    ' Status of Order
        pValid = sx_GetInteger("K_VALID")     ' Valid Until (days)
        pContact = sx_GetString("K_CONTACT") ' Contact Person
        pEmail = sx_GetString("K_EMAIL")   ' Email
        pPhone = sx_GetString("K_PHONE")   ' Phone
        pPrazo = sx_GetInteger("K_DAYS_PP")     ' Dias para Pagamento
        pType = sx_GetString("K_TYPE")    ' Tipo de Encomenda
        pVend = sx_GetString("K_VEND")    ' Vendedor
        pDept = sx_GetString("K_DEPT")    ' Departamento
        pRef = sx_GetString("K_REF")    ' Vossa Referência
        pComm1 = sx_GetString("K_COMM_1")  ' talão de encomenda
        pComm2 = sx_GetString("K_COMM_2")
        pComm3 = sx_GetString("K_COMM_3")
        pTotLiq = sx_GetDouble("K_TOTLIQ")   ' Total Liquido (em EURO)
        pIVA = sx_GetDouble("K_IVA")       ' Taxa de IVA
        pMoeda = sx_GetString("K_MOEDA")

        pCambio = sx_GetDouble("K_CAMBIO")
        pRound = sx_GetInteger("K_ROUND")

        ' The record number is taken before sx_Close, while the quote file is still the current
        ' area.
        mOrcRec = sx_RecNo()

        sx_Close()


        ' The three comment lines are always joined with newlines, so empty lines stay as blank
        ' lines in the notes box.
        pNotes = Trim(pComm1) & vbNewLine & Trim(pComm2) & vbNewLine & Trim(pComm3)


        'Refresh Encomenda Screen
        sPrazo.Text = pPrazo

        sPrevista.Text = DateAdd(DateInterval.Day, 1, Today)

    End Function

    Function xWriteEncHeader()

        xGetCliData() ' the client's tax number, address, method and approver
        XUSE(Lasernet1.fPCFECL, "RW")
        sx_AppendBlank()
        ' The new record is locked before its fields are written and unlocked only after the
        ' commit.
        sx_Rlock(sx_RecNo())
        Dim n

        sx_PutString("E_CLIENT", pCliCode)
        sx_PutString("E_NUMBER", sEncNum.Text)

        sx_PutString("E_NAME", pCliName)
        sx_PutString("E_SIN", pSin)
        sx_PutString("E_ADDR_1", pAddr1)
        sx_PutString("E_ADDR_2", pAddr2)
        sx_PutString("E_CITY", pCity)
        sx_PutString("E_POSTAL", pPostal)
        sx_PutString("E_PTL_NM", pPtlNm)
        sx_PutString("E_COUNTRY", pCountry)
        sx_PutDateString("E_DATE", Today)
        sx_PutString("E_ENCNUM", sEncCli.Text)
        sx_PutDouble("E_DAYS_PP", sPrazo.Text)
        sx_PutDateString("E_PREVISTA", sPrevista.Value)
        sx_PutDouble("E_PRAZO", DateDiff(DateInterval.Day, Today, sPrevista.Value)) ' days to the expected delivery
        sx_PutString("E_CONTACT", pContact)
        sx_PutString("E_REF", pRef)
        sx_PutString("E_OBS_1", pComm1)
        sx_PutString("E_OBS_2", pComm2)
        sx_PutString("E_OBS_3", pComm3)
        sx_PutString("E_MOEDA", pMoeda)
        sx_PutDouble("E_CAMBIO", pCambio)
        sx_PutDouble("E_ROUND", pRound)
        sx_PutString("E_TAXA", "C")
        sx_PutString("E_METHOD", If(sMethod.Text = "", pMethod, sMethod.Text))
        sx_PutString("E_VEND", pVend)
        sx_PutString("E_RESP", pResp)
        sx_PutString("E_STATUS", "A")
        ' Both record numbers are saved before the file is closed.
        mEclRec = sx_RecNo()
        sx_Commit()
        sx_Unlock(sx_RecNo())
        mPointer1 = sx_RecNo()
        sx_Close()

    End Function

    Function xTransfereItens()

        MsgBox("Save items - Write Items here")

        Dim fArea = XUSE(Lasernet1.fPCFITE, "RW")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        Dim fIcl = XUSE(Lasernet1.fPCFICL, "RW")
        fArea = XUSE(Lasernet1.fPCFPRO, "RW")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Select(fArea)
        Dim kProd
        sx_Seek(kProd)
        Dim nEnc, aProd

        Do While sx_GetString("I_ORCAM") = pOrcam And Not sx_Eof()

            kProd = sx_GetString("K_???")
            MsgBox("Sava data")

            sx_Select(fIcl)
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("E_CLIENT", pCliCode)
            sx_PutString("E_NUMBER", nEnc)
            sx_Commit()
            sx_Unlock(sx_RecNo())

            sx_Select(aProd)
            sx_Seek(kProd)
            If Not sx_Eof() Then
                sx_Rlock(sx_RecNo())
                sx_PutString("P_quant", mCliCode)
                sx_Commit()
                sx_Unlock(sx_RecNo())
            End If

            sx_Select(fArea)
            sx_Skip(1)

        Loop

        sx_CloseAll()

    End Function


    Function xGetCliData()


        XUSE(Lasernet1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(pCliCode)
        If sx_Found() = True Then
            pMethod = sx_GetString("C_METHOD")
            pResp = sx_GetString("C_RESP")
            sx_GetString("C_ADDR_1") : '                       // morada (do seguro)
            sx_GetString("C_ADDR_2") : '                       // morada (do seguro)
            sx_GetString("C_CITY") : '                         // morada (do seguro)
            sx_GetString("C_POSTAL") : '                       // morada (do seguro)
            sx_GetString("C_PTL_NM") : '                       // morada (do seguro)
            sx_GetString("C_COUNTRY") : '                      // morada (do seguro)
            sx_GetString("C_VEND") : '                         // vendedor
            pPedeDt = Today
            pSin = sx_GetString("C_SIN") : '                   // numero de contribuinte
            pAddr1 = sx_GetString("C_ADDR_1") : '              // morada
            pAddr2 = sx_GetString("C_ADDR_2") : '              // morada
            pCity = sx_GetString("C_CITY") : '                 // morada
            pPostal = sx_GetString("C_POSTAL") : '             // morada
            pPtlNm = sx_GetString("C_PTL_NM") : '              // morada
            pCountry = sx_GetString("C_COUNTRY") : '           // morada
            sx_GetString("C_WARN") : '                         // Observacoes
            sx_GetString("C_PLAF_MOE") : '                     // moeda do plafond desta empresa
            Dim c
            Dim c2
            Dim v1
            Dim v2
            c = sx_GetDouble("C_PLAFOND") : '                    // limite de credito
            c2 = sx_GetDouble("C_PLAF_INT") : '                   // limite de credito interno
            v1 = sx_GetDouble("C_PLAFOND2") : '                   // limite de credito em outra moeda
            v2 = sx_GetDouble("C_PLAF_IN2") : '                   // limite de credito interno em outra moeda
        End If
        sx_Close()
    End Function
End Class
