' Fills the header controls of the pcf110 form for the document type in mDocTp and then checks the
' client's credit. Type "$" gets fixed anonymous-consumer defaults and editable name and address
' fields. Every other type reads the client record for mCliCode from the NORVALIA table through
' Apollo, fills contact, address, terms and limits, and keeps the limits in shared fields. After
' that the payment method, vendor and department defaults are set from mContrib and mTermId. For
' types other than "$", xVerificaPlafond then compares the client's balance plus this document
' against those limits and asks for a password through PCFSYS_Pede_Password.
Imports Apollo

Partial Public Class pcf110
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only type "$" unlocks the name and address fields, because no client record supplies them,
    ''' and it hides the client save and notes buttons; every other type locks them.
    ''' </summary>
    Function xLoadData()
        If mDocTp = "$" Then
            sName.Enabled = True
            sAddr1.Enabled = True
            sAddr2.Enabled = True
            sCity.Enabled = True
            sPostal.Enabled = True
            sPtlNm.Enabled = True
            sCountry.Enabled = True
            btnSaveCli.Visible = False
            btnCliObs.Visible = False
        Else
            sName.Enabled = False
            sAddr1.Enabled = False
            sAddr2.Enabled = False
            sCity.Enabled = False
            sPostal.Enabled = False
            sPtlNm.Enabled = False
            sCountry.Enabled = False
        End If

        ' The credit limit, extra limit and date fields are display-only for every document type.
        sPlafond.Enabled = False
        sPlafInt.Enabled = False
        sDate.Enabled = False
        ' The "$" branch never assigns mWarn, and Trim of Nothing gives an empty string in VB, so
        ' no warning box appears for that type.
        Dim mWarn As Object
        If mDocTp = "$" Then
            ' For "$", the fixed defaults are: method "$", the current operator as seller, EUR at
            ' rate 1, and zero term, down payment and limits.
            sName.Text = "CONSUMIDOR FINAL"
            sSin.Text = "999999990"
            sCountry.Text = "PORTUGAL"
            sPrazo.Text = 0
            sMethod.EditText = "$"
            sVend.EditText = mOper
            sEntregaCountry.Text = "PORTUGAL"
            sCountry.Text = "PORTUGAL"
            sPlafond.Text = 0
            sPlafInt.Text = 0
            sDate.Text = Today
            sRef.Text = Space(40)
            sMoeda.EditText = "EUR"
            sCambio.Text = 1.0#
            sPrazo.Text = 0
            sDown.Text = 0
        Else
            ' The table is opened shared and ordered by the NORVALIA1 tag before seeking mCliCode;
            ' when the seek misses, the controls keep whatever they held and only the notes and
            ' taxpayer-number check below run.
            XUSE(fNORVALIA, "SHARE")
            ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA1"))
            ApolloAPI.sx_Seek(mCliCode)
            If ApolloAPI.sx_Found = True Then
                ' mCliCode is re-read from the record, so the notes lookup and the credit check
                ' use the stored code.
                mCliCode = ApolloAPI.sx_GetString("C_CLIENT")
                mCliName = ApolloAPI.sx_GetString("C_NAME")
                sContact.Text = ApolloAPI.sx_GetString("C_CONTACT")
                sPrazo.Text = ApolloAPI.sx_GetDouble("C_DAYS_PP")
                sMethod.EditText = ApolloAPI.sx_GetString("C_METHOD")
                sVend.EditText = ApolloAPI.sx_GetString("C_VEND")
                ' A client with no stored seller falls back to the logged-in operator.
                If Len(Trim(sVend.EditText)) = 0 Then
                    sVend.EditText = mOper
                End If

                ' The delivery address starts as a copy of the billing address under local "00".
                sEntregaLocal.Text = "00"
                sEntregaAddr1.Text = ApolloAPI.sx_GetString("C_ADDR_1")
                sEntregaAddr2.Text = ApolloAPI.sx_GetString("C_ADDR_2")
                sEntregaCity.Text = ApolloAPI.sx_GetString("C_CITY")
                sEntregaPostal.Text = ApolloAPI.sx_GetString("C_POSTAL")
                sEntregaPtlNm.Text = ApolloAPI.sx_GetString("C_PTL_NM")
                sEntregaCountry.Text = ApolloAPI.sx_GetString("C_COUNTRY")
                sName.Text = ApolloAPI.sx_GetString("C_NAME")
                sSin.Text = ApolloAPI.sx_GetString("C_SIN")
                sAddr1.Text = ApolloAPI.sx_GetString("C_ADDR_1")
                sAddr2.Text = ApolloAPI.sx_GetString("C_ADDR_2")
                sCity.Text = ApolloAPI.sx_GetString("C_CITY")
                sPostal.Text = ApolloAPI.sx_GetString("C_POSTAL")
                sPtlNm.Text = ApolloAPI.sx_GetString("C_PTL_NM")
                sCountry.Text = ApolloAPI.sx_GetString("C_COUNTRY")
                sPhone.Text = ApolloAPI.sx_GetString("C_PHONE1")
                sFax.Text = ApolloAPI.sx_GetString("C_PHONE2")
                ' Field C_PHONE3 is shown in the email box and lowercased.
                sEmail.Text = ApolloAPI.sx_GetString("C_PHONE3").ToLower
                sMovel.Text = ApolloAPI.sx_GetString("C_PHONE4")
                mWarn = ApolloAPI.sx_GetString("C_WARN")
                ' The four limits are kept in fields for xVerificaPlafond; only mPlafond and
                ' mPlafInt are displayed, with grouping and two decimals, so 12345.6 shows as
                ' 12,345.60 in the current culture's separators.
                mPlafond = ApolloAPI.sx_GetDouble("C_PLAFOND")
                mPlafInt = ApolloAPI.sx_GetDouble("C_PLAF_INT")
                mPlafond2 = ApolloAPI.sx_GetDouble("C_PLAFOND2")
                mPlafInt2 = ApolloAPI.sx_GetDouble("C_PLAF_IN2")
                mPlafMoe = ApolloAPI.sx_GetString("C_PLAF_MOE")
                mRegion = ApolloAPI.sx_GetString("C_REGION")
                mNivel = ApolloAPI.sx_GetString("C_NIVEL")
                sPlafond.Text = Format(mPlafond, "##,###,##0.00")
                sPlafInt.Text = Format(mPlafInt, "##,###,##0.00")
                sDate.Text = Today
                sRef.Text = Space(40)
                sMoeda.EditText = "EUR"
                sCambio.Text = 1.0#
                ' F and G take the term and the C_DOWN discount, captioned "DESCONTO PP" only when
                ' it is positive; P takes the term but zeroes the down value and labels it
                ' "ENTRADA"; all other types get zero for both.
                If mDocTp = "F" Or mDocTp = "G" Then
                    sPrazo.Text = ApolloAPI.sx_GetDouble("C_DAYS_PP")
                    sDown.Text = ApolloAPI.sx_GetDouble("C_DOWN")
                    If sDown.Text > 0 Then
                        sDownX.Text = "DESCONTO PP"
                    Else
                        sDownX.Text = ""
                    End If
                Else
                    If mDocTp = "P" Then
                        sPrazo.Text = ApolloAPI.sx_GetDouble("C_DAYS_PP")
                        sDown.Text = 0
                        sDownX.Text = "ENTRADA"
                    Else
                        sPrazo.Text = 0
                        sDown.Text = 0
                    End If
                End If

            End If
            ' The table is closed whether or not the seek found the client, before the notes for
            ' code "C" are loaded and copied from mNotesText.
            ApolloAPI.sx_Close()
            xGetNotes("C", mCliCode)
            sNotesCli.Text = mNotesText
            ' An empty taxpayer number raises a critical message, and the result is kept in
            ' mNoContrib.
            If Len(Trim(sSin.Text)) = 0 Then
                MsgBox("Atenção: Cliente sem nº de Contribuinte - corriga por favor", MsgBoxStyle.Critical)
                mNoContrib = True
            Else
                mNoContrib = False
            End If

        End If

        ' An empty method defaults to "$" for "$" and to "C" for F, C, D and P; other types such
        ' as G or T stay empty.
        If Len(Trim(sMethod.EditText)) = 0 Then
            If mDocTp = "$" Then
                sMethod.EditText = "$"
            Else
                If mDocTp = "F" Or mDocTp = "C" Or mDocTp = "D" Or mDocTp = "P" Then
                    sMethod.EditText = "C"
                End If
            End If
        End If

        ' When mContrib is 500000019, terminals 50/51 get vendor, class and region 9 with
        ' department LB, and terminals 60/61 get 10 with FB (padded text); any other terminal only
        ' gets department AR.
        If Trim(mContrib) = "500000019" Then
            If mTermId = "50" Or mTermId = "51" Then
                sVend.EditText = "9"
                sClass.EditText = "9"
                sRegion.Text = "9"
                sDept.EditText = "LB"
            Else
                If mTermId = "60" Or mTermId = "61" Then
                    sVend.EditText = "10  "
                    sClass.EditText = "10"
                    sRegion.Text = "10   "
                    sDept.EditText = "FB"
                Else
                    sDept.EditText = "AR"
                End If
            End If
        End If

        ' This chain runs after the block above and assigns sDept for every other company, so the
        ' department set above stays. For this company the first character of the terminal id
        ' picks the code: "7" gives 03, "5" gives 02, anything else gives 01.
        If Trim(mContrib) = "500000027" And Mid(mTermId, 1, 1) = "7" Then
            sDept.EditText = "03"
        ElseIf Trim(mContrib) = "500000027" And Mid(mTermId, 1, 1) = "5" Then
            sDept.EditText = "02"
        ElseIf Trim(mContrib) = "500000027" Then
            sDept.EditText = "01"
        ElseIf Trim(mContrib) = "500000035" Then
            sDept.EditText = "01"
        ElseIf Trim(mContrib) = "500000043" Then
            sDept.EditText = "00"
        ElseIf Trim(mContrib) <> "500000019" Then
            sDept.EditText = Space(2)
        End If
        ' The payment term can be edited only for types other than $, C, G and T.
        If mDocTp = "$" Or mDocTp = "C" Or mDocTp = "G" Or mDocTp = "T" Then
            sPrazo.Enabled = False
        Else
            sPrazo.Enabled = True
        End If

        If Trim(mWarn) <> "" Then
            MsgBox(mWarn, MsgBoxStyle.Information, mSystemName)
        End If
        ' The request and resolved dates both start at mNodate.
        sDataPedido.Text = mNodate
        sDataResolvido.Text = mNodate
        ' The credit check is skipped for anonymous "$" sales.
        If Not mDocTp = "$" Then
            xVerificaPlafond()
        End If
    End Function

    ''' <summary>
    ''' Runs only when mWarnings is "S" and the client is not 99999999. It calls xEncOpen and
    ''' xCalcDocCli first, then adds mTotComIva to the xBalance result, rounded to two decimals.
    ''' </summary>
    Function xVerificaPlafond()
        If mWarnings = "S" And mCliCode <> "99999999" Then
            mBalance = xBalance(mCliCode)
            xEncOpen("no", mCliCode)
            xCalcDocCli(mNumber)
            mBalTotal = Round(mBalance + mTotComIva, 2)
            ' When mContrib is 500000051 and there is no extra limit, a 15% tolerance applies: p2
            ' = 1.15, so mPlafond 10000 gives a limit of 11500; 11500.00 passes and 11500.01 asks
            ' for a password.
            If Trim(mContrib) = "500000051" Then
                If mPlafInt = 0 Then
                    Dim p1, p2 As Object
                    p1 = 15
                    p2 = (p1 + 100) / 100
                    mLimite = mPlafond * p2
                    If mBalTotal > mLimite Then
                        ' mVal1, mVal2 and mMsg carry the total, the limit and the message for the
                        ' password dialog.
                        mVal1 = mBalTotal
                        mVal2 = mLimite
                        mMsg = "O Cliente " & Trim(mCliCode) & " excedeu o Limite de Crédito standard em mais de " & p1 & "%"
                        mAutorizado = False
                        Dim frmPedePassword As New PCFSYS_Pede_Password
                        frmPedePassword.ShowDialog()
                        ' mAutorizado is cleared before the dialog and read after it, so only a
                        ' True set while the dialog is open marks mAlreadyAsked; a refusal changes
                        ' nothing else here.
                        If mAutorizado Then
                            mAlreadyAsked = True
                        End If
                    End If
                Else
                    ' With an extra limit the two are added: 10000 + 2000 allows up to 12000.
                    mLimite = mPlafond + mPlafInt
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal
                        mVal2 = mLimite
                        mMsg = "O Cliente " & Trim(mCliCode) & " excedeu o Limite de Crédito standard mais o Plafond Extra"
                        mAutorizado = False
                        Dim frmPedePassword As New PCFSYS_Pede_Password
                        frmPedePassword.ShowDialog()
                        If mAutorizado Then
                            mAlreadyAsked = True
                        End If
                    End If
                End If
            Else
                ' For other mContrib values there is no tolerance; the limit equals mPlafond, so a
                ' zero limit triggers on any positive total.
                If mPlafInt = 0 Then
                    mLimite = mPlafond
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal
                        mVal2 = mLimite
                        mMsg = "O Cliente " & Trim(mCliCode) & " excedeu o Limite de Crédito standard"
                        mAutorizado = False
                        Dim frmPedePassword As New PCFSYS_Pede_Password
                        frmPedePassword.ShowDialog()
                        If mAutorizado Then
                            mAlreadyAsked = True
                        End If
                    End If
                Else
                    ' The extra limit is added to the standard one, as in the 500000051 branch.
                    mLimite = mPlafond + mPlafInt
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal
                        mVal2 = mLimite
                        mMsg = "O Cliente " & Trim(mCliCode) & " excedeu o Limite de Crédito standard mais o Plafond Extra"
                        mAutorizado = False
                        Dim frmPedePassword As New PCFSYS_Pede_Password
                        frmPedePassword.ShowDialog()
                        If mAutorizado Then
                            mAlreadyAsked = True
                        End If
                    End If
                End If
            End If
        End If
    End Function
End Class
