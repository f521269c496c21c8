' Counts and sums item records from the PCFITE table by status code over three yearly periods,
' with an optional client and vendor filter, and draws the results on two charts and three gauges.
' Load fills the client and vendor picklists, sets the period choices and runs xDefineDatas and
' then xCalcOrc. btnOK_Click repeats those two steps and then calls xShowChart, which must come
' after xCalcOrc because it only reads the form-level counters that xCalcOrc fills. xDefineDatas
' must run before xCalcOrc, since the start and end keys it writes bound every scan. The client
' and vendor boxes switch between a narrow code list and a wide name list, and xPosCli and
' xPosVend turn a chosen name back into a code before the filter is built.
Imports Apollo.ApolloAPI

Public Class PCFK70_Totais
    ''' <summary>
    ''' Start and end keys for the three scanned periods, as DTOS strings. Suffix 1 is the year two
    ''' back, 2 the previous year and 3 the current year, as xDefineDatas sets them.
    ''' </summary>
    Dim mInicio1 As String
    Dim mInicio2 As String
    Dim mInicio3 As String
    Dim mFim1 As String
    Dim mFim2 As String
    Dim mFim3 As String
    ''' <summary>
    ''' Year labels as text, numbered the other way round: xAno1 is the current year and xAno3 the
    ''' year two back, so xAno3 labels the period held in mInicio1/mFim1.
    ''' </summary>
    Dim xAno1 As String
    Dim xAno2 As String
    Dim xAno3 As String
    ''' <summary>
    ''' Per-period counters filled by xCalcOrc. A&lt;n&gt;Q&lt;s&gt; counts records of status s and
    ''' A&lt;n&gt;V&lt;s&gt; sums their mLiq, where n matches the period suffix of mInicio/mFim, so
    ''' 1 is the oldest period.
    ''' </summary>
    Dim A1QStatA As Double
    Dim A1QStatB As Double
    Dim A1QStatC As Double
    Dim A1QStatD As Double
    Dim A1QStatX As Double
    Dim A2QStatA As Double
    Dim A2QStatB As Double
    Dim A2QStatC As Double
    Dim A2QStatD As Double
    Dim A2QStatX As Double
    Dim A3QStatA As Double
    Dim A3QStatB As Double
    Dim A3QStatC As Double
    Dim A3QStatD As Double
    Dim A3QStatX As Double
    Dim A1VStatA As Double
    Dim A1VStatB As Double
    Dim A1VStatC As Double
    Dim A1VStatD As Double
    Dim A1VStatX As Double
    Dim A2VStatA As Double
    Dim A2VStatB As Double
    Dim A2VStatC As Double
    Dim A2VStatD As Double
    Dim A2VStatX As Double
    Dim A3VStatA As Double
    Dim A3VStatB As Double
    Dim A3VStatC As Double
    Dim A3VStatD As Double
    Dim A3VStatX As Double
    ''' <summary>
    ''' Whole-period count and mLiq sum, which also take in records whose status is outside A, B, C,
    ''' D and X.
    ''' </summary>
    Dim Ano1Q As Double
    Dim Ano2Q As Double
    Dim Ano3Q As Double
    Dim Ano1V As Double
    Dim Ano2V As Double
    Dim Ano3V As Double
    ''' <summary>
    ''' Layout for the picklist toggle: mWid1 is the narrow code width, mWid2 the wide name width,
    ''' mTop1/mTop2 the client and vendor button rows, and mLef/mRig the button position for each
    ''' width. Other handlers treat a box width equal to mWid2 as the sign that the box holds a
    ''' name.
    ''' </summary>
    Dim mWid1 As Integer = 88
    Dim mWid2 As Integer = 312
    Dim mTop1 As Integer = 40
    Dim mTop2 As Integer = 72
    Dim mLef As Integer = 168
    Dim mRig As Integer = 392
    Dim w_file As String
    ''' <summary>
    ''' The picklists start narrow and hold codes, which is the state the click handlers expect for
    ''' mWid1. xShowChart is not called here, so the charts are first filled when OK is pressed.
    ''' </summary>
    Private Sub PCFK70_Totais_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()
        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()
        ' The title lists xAno3, xAno2, xAno1, which runs from the oldest year to the current one.
        Dim W_AnoA As Integer = Today.Year
        Dim W_AnoB As Integer = W_AnoA - 1
        Dim W_AnoC As Integer = W_AnoA - 2
        xAno1 = W_AnoA.ToString
        xAno2 = W_AnoB.ToString
        xAno3 = W_AnoC.ToString
        Chart1.Titles.Item("Title1").Text = "Orçamentos " + xAno3 + ", " + xAno2 + ", " + xAno1
        ' Index 1 of sPeriod selects the year-to-date periods in xDefineDatas, and index 0 of
        ' sCriterio selects counts rather than value sums in xShowChart.
        sCriterio.CheckedIndex = 0
        sPeriod.CheckedIndex = 1
        xDefineDatas()
        xCalcOrc()

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' A client box left wide holds a name, so it is turned back into a code before xCalcOrc
    ''' filters on I_CLIENT. The vendor box is converted in btnOK_GotFocus, which runs when the
    ''' button takes focus.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If sCliCode.Width = mWid2 Then xPosCli()
        xDefineDatas()
        xCalcOrc()
        xShowChart()
    End Sub
    ''' <summary>
    ''' The locals here shadow the xAno fields and count upward from the oldest year, so mInicio1 is
    ''' the first day of the year two back and mInicio3 the first day of the current year.
    ''' </summary>
    Public Function xDefineDatas()
        Dim xAno1 As Integer = Today.Year - 2
        Dim xAno2 As Integer = Today.Year - 1
        Dim xAno3 As Integer = Today.Year - 0
        '
        mInicio1 = DTOS(DateSerial(xAno1, 1, 1))
        mInicio2 = DTOS(DateSerial(xAno2, 1, 1))
        mInicio3 = DTOS(DateSerial(xAno3, 1, 1))
        '
        If sPeriod.CheckedIndex = 0 Then
            '
            ' Fecham no fim do ano
            '
            mFim1 = DTOS(DateSerial(xAno1, 12, 31))
            mFim2 = DTOS(DateSerial(xAno2, 12, 31))
            mFim3 = DTOS(DateSerial(xAno3, 12, 31))
            '
        Else
            '
            ' Sao calculo a data de hoje
            '
            mFim1 = DTOS(DateSerial(xAno1, Today.Month, Today.Day))
            mFim2 = DTOS(DateSerial(xAno2, Today.Month, Today.Day))
            mFim3 = DTOS(DateSerial(xAno3, Today.Month, Today.Day))
            '
        End If

    End Function
    ''' <summary>
    ''' Scans PCFITE once per period. Each scan seeks the period start and walks forward until the
    ''' date passes the period end. The table is then closed, and a warning is shown for any
    ''' statuses that fit no bucket. The sx_Query filter stays in force for all three scans because
    ''' the table stays open until sx_Close. When both boxes are blank, no query is set and every
    ''' record is read.
    ''' </summary>
    Public Function xCalcOrc()
        '
        Dim TotSitOutras
        Dim TotValSitOutras
        Dim TotSitOutras1
        Dim TotValSitOutras1
        Dim TotSitOutras2
        Dim TotValSitOutras2
        Dim WData
        Dim mIvaTp, mD1, mD2, mD3, mD4
        '
        XUSE(fPCFITE, "SHARE")
        ' Client and vendor are matched only when their box is not blank. The three branches cover
        ' client only, vendor only and both.
        If Trim(sCliCode.Text) <> "" And Trim(sVendCode.Text) = "" Then
            sx_Query("I_CLIENT = '" + Trim(sCliCode.Text) + "'")
        End If

        If Trim(sCliCode.Text) = "" And Trim(sVendCode.Text) <> "" Then
            sx_Query("I_VEND = '" + Trim(sVendCode.Text) + "'")
        End If

        If Trim(sCliCode.Text) <> "" And Trim(sVendCode.Text) <> "" Then
            sx_Query("I_CLIENT = '" + Trim(sCliCode.Text) + "' .AND. I_VEND = '" + Trim(sVendCode.Text) + "'")
        End If

        ' The scans rely on PCFITE6 ordering records so that I_DATE rises from the seek position.
        ' The date bounds are compared as strings, so the scans also rely on DTOS producing text
        ' that sorts in date order.
        sx_SetOrder(sx_TagArea("PCFITE6"))

        '
        A1QStatA = 0 : A1QStatB = 0 : A1QStatC = 0 : A1QStatD = 0 : A1QStatX = 0
        TotSitOutras = 0
        A1VStatA = 0 : A1VStatB = 0 : A1VStatC = 0 : A1VStatD = 0 : A1VStatX = 0
        TotValSitOutras = 0
        Ano1Q = 0 : Ano1V = 0
        ' With soft seek on, a seek that finds no exact key lands on the next higher key. The scan
        ' therefore starts at the first record on or after mInicio1, even when no record has that
        ' exact date.
        sx_SetSoftSeek(True)
        sx_Seek(mInicio1)
        If sx_Eof() = 0 Then
            WData = DTOS(xx_GetDateString("I_DATE"))
        End If
        ' If the first record found is already past mFim1, the condition fails at once and this
        ' period's totals stay zero.
        While WData <= mFim1 And Not sx_Eof()
            ' Shows the date being read as progress. Refresh repaints the label at once because
            ' the loop does not return to the message loop.
            Label2.Text = WData
            Me.Label2.Refresh()
            ' Only records with I_TYPE "N" are counted. Other records still advance the scan.
            If sx_GetString("I_TYPE") = "N" Then
                mStatus = sx_GetString("I_STATUS")
                mQuant = sx_GetDouble("I_QUANT")
                mUnit = sx_GetDouble("I_UNIT")
                mIvaTp = sx_GetString("I_IVA_TP")
                mTaxaIva = sx_GetDouble("I_IVA")
                mD1 = sx_GetDouble("I_DESCT")
                mD2 = sx_GetDouble("I_DESCT2")
                mD3 = sx_GetDouble("I_DESCT3")
                mD4 = sx_GetDouble("I_DESCT4")
                mCusto = sx_GetDouble("I_CUSTO")
                mMoeda = sx_GetString("I_MOEDA")
                mCambio = sx_GetDouble("I_CAMBIO")
                ' mLiq is zeroed before xCalcItem and read after it, so each record adds whatever
                ' xCalcItem leaves there. The reset stops a previous record's value from being
                ' added again if the call leaves mLiq unchanged.
                mLiq = 0
                '
                xCalcItem(mQuant, mUnit, mD1, mD2, mD3, mD4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                    ' Each record lands in exactly one status bucket, while Ano1Q/Ano1V below take
                    ' every counted record whatever its status.
                    If mStatus = "A" Then
                        A1QStatA = A1QStatA + 1
                        A1VStatA = A1VStatA + mLiq
                    ElseIf mStatus = "B" Then
                        A1QStatB = A1QStatB + 1
                        A1VStatB = A1VStatB + mLiq
                    ElseIf mStatus = "C" Then
                        A1QStatC = A1QStatC + 1
                        A1VStatC = A1VStatC + mLiq
                    ElseIf mStatus = "D" Then
                        A1QStatD = A1QStatD + 1
                        A1VStatD = A1VStatD + mLiq
                    ElseIf mStatus = "X" Then
                        A1QStatX = A1QStatX + 1
                        A1VStatX = A1VStatX + mLiq
                    Else
                        TotSitOutras = TotSitOutras + 1
                        TotValSitOutras = TotValSitOutras + mLiq
                    End If
                    Ano1Q = Ano1Q + 1
                    Ano1V = Ano1V + mLiq
            End If
            ' After stepping, a date past mFim1 moves the cursor to the last record and one step
            ' beyond it, which puts the table at end of file so the loop stops.
            sx_Skip(1)
            WData = DTOS(xx_GetDateString("I_DATE"))
            If WData > mFim1 Then
                sx_GoBottom()
                sx_Skip(1)
            End If
        End While
        '
        A2QStatA = 0 : A2QStatB = 0 : A2QStatC = 0 : A2QStatD = 0 : A2QStatX = 0
        TotSitOutras1 = 0
        A2VStatA = 0 : A2VStatB = 0 : A2VStatC = 0 : A2VStatD = 0 : A2VStatX = 0
        TotValSitOutras1 = 0
        Ano2Q = 0 : Ano2V = 0
        sx_SetSoftSeek(True)
        sx_Seek(mInicio2)
        If sx_Eof() = 0 Then
            WData = DTOS(xx_GetDateString("I_DATE"))
        End If
        While WData <= mFim2 And Not sx_Eof()
            Label2.Text = WData
            Me.Label2.Refresh()
            If sx_GetString("I_TYPE") = "N" Then
                mStatus = sx_GetString("I_STATUS")
                mQuant = sx_GetDouble("I_QUANT")
                mUnit = sx_GetDouble("I_UNIT")
                mIvaTp = sx_GetString("I_IVA_TP")
                mTaxaIva = sx_GetDouble("I_IVA")
                mD1 = sx_GetDouble("I_DESCT")
                mD2 = sx_GetDouble("I_DESCT2")
                mD3 = sx_GetDouble("I_DESCT3")
                mD4 = sx_GetDouble("I_DESCT4")
                mCusto = sx_GetDouble("I_CUSTO")
                mMoeda = sx_GetString("I_MOEDA")
                mCambio = sx_GetDouble("I_CAMBIO")
                mLiq = 0
                '
                xCalcItem(mQuant, mUnit, mD1, mD2, mD3, mD4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                    If mStatus = "A" Then
                        A2QStatA = A2QStatA + 1
                        A2VStatA = A2VStatA + mLiq
                    ElseIf mStatus = "B" Then
                        A2QStatB = A2QStatB + 1
                        A2VStatB = A2VStatB + mLiq
                    ElseIf mStatus = "C" Then
                        A2QStatC = A2QStatC + 1
                        A2VStatC = A2VStatC + mLiq
                    ElseIf mStatus = "D" Then
                        A2QStatD = A2QStatD + 1
                        A2VStatD = A2VStatD + mLiq
                    ElseIf mStatus = "X" Then
                        A2QStatX = A2QStatX + 1
                        A2VStatX = A2VStatX + mLiq
                    Else
                        TotSitOutras1 = TotSitOutras1 + 1
                        TotValSitOutras1 = TotValSitOutras1 + mLiq
                    End If
                    Ano2Q = Ano2Q + 1
                    Ano2V = Ano2V + mLiq
            End If
            sx_Skip(1)
            WData = DTOS(xx_GetDateString("I_DATE"))
            If WData > mFim2 Then
                sx_GoBottom()
                sx_Skip(1)
            End If
        End While
        '
        A3QStatA = 0 : A3QStatB = 0 : A3QStatC = 0 : A3QStatD = 0 : A3QStatX = 0
        TotSitOutras2 = 0
        A3VStatA = 0 : A3VStatB = 0 : A3VStatC = 0 : A3VStatD = 0 : A3VStatX = 0
        TotValSitOutras2 = 0
        Ano3Q = 0 : Ano3V = 0
        sx_SetSoftSeek(True)
        sx_Seek(mInicio3)
        If sx_Eof() = 0 Then
            WData = DTOS(xx_GetDateString("I_DATE"))
        End If
        While WData <= mFim3 And Not sx_Eof()
            Me.Label2.Text = WData
            Me.Label2.Refresh()
            If sx_GetString("I_TYPE") = "N" Then
                mStatus = sx_GetString("I_STATUS")
                mQuant = sx_GetDouble("I_QUANT")
                mUnit = sx_GetDouble("I_UNIT")
                mIvaTp = sx_GetString("I_IVA_TP")
                mTaxaIva = sx_GetDouble("I_IVA")
                mD1 = sx_GetDouble("I_DESCT")
                mD2 = sx_GetDouble("I_DESCT2")
                mD3 = sx_GetDouble("I_DESCT3")
                mD4 = sx_GetDouble("I_DESCT4")
                mCusto = sx_GetDouble("I_CUSTO")
                mMoeda = sx_GetString("I_MOEDA")
                mCambio = sx_GetDouble("I_CAMBIO")
                mLiq = 0
                '
                xCalcItem(mQuant, mUnit, mD1, mD2, mD3, mD4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                    If mStatus = "A" Then
                        A3QStatA = A3QStatA + 1
                        A3VStatA = A3VStatA + mLiq
                    ElseIf mStatus = "B" Then
                        A3QStatB = A3QStatB + 1
                        A3VStatB = A3VStatB + mLiq
                    ElseIf mStatus = "C" Then
                        A3QStatC = A3QStatC + 1
                        A3VStatC = A3VStatC + mLiq
                    ElseIf mStatus = "D" Then
                        A3QStatD = A3QStatD + 1
                        A3VStatD = A3VStatD + mLiq
                    ElseIf mStatus = "X" Then
                        A3QStatX = A3QStatX + 1
                        A3VStatX = A3VStatX + mLiq
                    Else
                        TotSitOutras2 = TotSitOutras2 + 1
                        TotValSitOutras2 = TotValSitOutras2 + mLiq
                    End If
                    Ano3Q = Ano3Q + 1
                    Ano3V = Ano3V + mLiq
            End If
            sx_Skip(1)
            WData = DTOS(xx_GetDateString("I_DATE"))
            If WData > mFim3 Then
                sx_GoBottom()
                sx_Skip(1)
            End If
        End While
        '
        sx_Close()
        ' Each warning is labelled with the year field in reverse order. The first scan covers the
        ' year two back, which xAno3 holds, so each count is shown with its own year.
        If TotSitOutras <> 0 Then
            MsgBox(xAno3 + " - Situações inválidas " + CStr(TotSitOutras), MsgBoxStyle.Critical)
        End If
        If TotSitOutras1 <> 0 Then
            MsgBox(xAno2 + " - Situações inválidas " + CStr(TotSitOutras1), MsgBoxStyle.Critical)
        End If
        If TotSitOutras2 <> 0 Then
            MsgBox(xAno1 + " - Situações inválidas " + CStr(TotSitOutras2), MsgBoxStyle.Critical)
        End If
        Label2.Text = "Terminou ..."
        Label2.Refresh()

    End Function
    ''' <summary>
    ''' Reads the counters left by xCalcOrc, picking counts or value sums by sCriterio. It binds
    ''' five status columns per period to the three areas of Chart1 and the three period totals to
    ''' Chart2. It also works out a rate per period for the gauges and P labels and a total for the
    ''' T labels. dgmax tracks the largest of all fifteen status columns, so the three areas share
    ''' one Y scale.
    ''' </summary>
    Public Function xShowChart()
        ' These are floors for the axis maxima: dgmax starts at 10 and dgmaxtot is set to 1000
        ' before use, so small data still gets a workable scale.
        Dim dgmax As Object = 10
        Dim dgmaxtot As Object = 10
        Dim AQ1
        Dim AQ2
        Dim AQ3
        Dim AQ4
        Dim AQ5
        If sCriterio.CheckedIndex = 0 Then
            AQ1 = A1QStatA
            AQ2 = A1QStatB
            AQ3 = A1QStatC
            AQ4 = A1QStatD
            AQ5 = A1QStatX
        Else
            ' Value mode converts each sum with CInt, which rounds to the nearest whole number
            ' with halves going to even, so fractions are lost in the bars, the rate and the
            ' total.
            AQ1 = CInt(A1VStatA)
            AQ2 = CInt(A1VStatB)
            AQ3 = CInt(A1VStatC)
            AQ4 = CInt(A1VStatD)
            AQ5 = CInt(A1VStatX)
        End If
        '
        If AQ1 > dgmax Then dgmax = AQ1
        If AQ2 > dgmax Then dgmax = AQ2
        If AQ3 > dgmax Then dgmax = AQ3
        If AQ4 > dgmax Then dgmax = AQ4
        If AQ5 > dgmax Then dgmax = AQ5
        '
        Dim A1TaxaConv, A1TotQ
        ' Taxa de Orcamentos Convertidos
        If AQ3 + AQ4 > 0 And AQ2 + AQ3 + AQ4 + AQ5 > 0 Then
            A1TaxaConv = Math.Round(((AQ3 + AQ4) * 100) / (AQ2 + AQ3 + AQ4 + AQ5), 1)
        Else
            A1TaxaConv = 0
        End If
        '
        A1TotQ = AQ1 + AQ2 + AQ3 + AQ4 + AQ5
        Dim Aval1(4) As Double
        Aval1(0) = AQ1
        Aval1(1) = AQ2
        Aval1(2) = AQ3
        Aval1(3) = AQ4
        Aval1(4) = AQ5
        Dim Alab1(4) As String
        Alab1(0) = "Sit A"
        Alab1(1) = "Sit B"
        Alab1(2) = "Sit C"
        Alab1(3) = "Sit D"
        Alab1(4) = "Sit X"
        ' AQ1 to AQ5 are reused for the previous year. The first period's values were already
        ' copied into Aval1, so overwriting them does not change the first chart.
        If sCriterio.CheckedIndex = 0 Then
            AQ1 = A2QStatA
            AQ2 = A2QStatB
            AQ3 = A2QStatC
            AQ4 = A2QStatD
            AQ5 = A2QStatX
        Else
            AQ1 = CInt(A2VStatA)
            AQ2 = CInt(A2VStatB)
            AQ3 = CInt(A2VStatC)
            AQ4 = CInt(A2VStatD)
            AQ5 = CInt(A2VStatX)
        End If
        If AQ1 > dgmax Then dgmax = AQ1
        If AQ2 > dgmax Then dgmax = AQ2
        If AQ3 > dgmax Then dgmax = AQ3
        If AQ4 > dgmax Then dgmax = AQ4
        If AQ5 > dgmax Then dgmax = AQ5
        '
        ' Taxa de Orcamentos Convertidos
        Dim A2TaxaConv, A2TotQ
        If AQ3 + AQ4 > 0 And AQ2 + AQ3 + AQ4 + AQ5 > 0 Then
            A2TaxaConv = Math.Round(((AQ3 + AQ4) * 100) / (AQ2 + AQ3 + AQ4 + AQ5), 1)
        Else
            A2TaxaConv = 0
        End If
        '
        A2TotQ = AQ1 + AQ2 + AQ3 + AQ4 + AQ5
        Dim Aval2(4) As Double
        Aval2(0) = AQ1
        Aval2(1) = AQ2
        Aval2(2) = AQ3
        Aval2(3) = AQ4
        Aval2(4) = AQ5
        Dim Alab2(4) As String
        Alab2(0) = "Sit A"
        Alab2(1) = "Sit B"
        Alab2(2) = "Sit C"
        Alab2(3) = "Sit D"
        Alab2(4) = "Sit X"
        If sCriterio.CheckedIndex = 0 Then
            AQ1 = A3QStatA
            AQ2 = A3QStatB
            AQ3 = A3QStatC
            AQ4 = A3QStatD
            AQ5 = A3QStatX
        Else
            AQ1 = CInt(A3VStatA)
            AQ2 = CInt(A3VStatB)
            AQ3 = CInt(A3VStatC)
            AQ4 = CInt(A3VStatD)
            AQ5 = CInt(A3VStatX)
        End If
        If AQ1 > dgmax Then dgmax = AQ1
        If AQ2 > dgmax Then dgmax = AQ2
        If AQ3 > dgmax Then dgmax = AQ3
        If AQ4 > dgmax Then dgmax = AQ4
        If AQ5 > dgmax Then dgmax = AQ5
        '
        Dim A3TaxaConv, A3TotQ
        If AQ3 + AQ4 > 0 And AQ2 + AQ3 + AQ4 + AQ5 > 0 Then
            A3TaxaConv = Math.Round(((AQ3 + AQ4) * 100) / (AQ2 + AQ3 + AQ4 + AQ5), 1)
        Else
            A3TaxaConv = 0
        End If
        '
        A3TotQ = AQ1 + AQ2 + AQ3 + AQ4 + AQ5
        Dim Aval3(4) As Double
        Aval3(0) = AQ1
        Aval3(1) = AQ2
        Aval3(2) = AQ3
        Aval3(3) = AQ4
        Aval3(4) = AQ5
        Dim Alab3(4) As String
        Alab3(0) = "Sit A"
        Alab3(1) = "Sit B"
        Alab3(2) = "Sit C"
        Alab3(3) = "Sit D"
        Alab3(4) = "Sit X"
        '
        ' Dados de TOTAIS - ANUAIS
        '
        dgmaxtot = 1000
        ' In count mode AQ1 to AQ3 take the whole-period counts, which include invalid statuses,
        ' so a Chart2 bar can be larger than the matching T label total.
        If sCriterio.CheckedIndex = 0 Then
            AQ1 = Ano1Q
            AQ2 = Ano2Q
            AQ3 = Ano3Q
        Else
            AQ1 = CInt(Ano1V)
            AQ2 = CInt(Ano2V)
            AQ3 = CInt(Ano3V)
        End If
        If AQ1 > dgmaxtot Then dgmaxtot = AQ1
        If AQ2 > dgmaxtot Then dgmaxtot = AQ2
        If AQ3 > dgmaxtot Then dgmaxtot = AQ3
        '
        ' Taxa de Orcamentos Convertidos
        Dim A0TaxaConv, A0TotQ
        If AQ3 + AQ4 > 0 And AQ2 + AQ3 + AQ4 + AQ5 > 0 Then
            A0TaxaConv = Math.Round(((AQ3 + AQ4) * 100) / (AQ2 + AQ3 + AQ4 + AQ5), 1)
        Else
            A0TaxaConv = 0
        End If
        '
        A0TotQ = AQ1 + AQ2 + AQ3
        Dim Avaltot(2) As Double
        Avaltot(0) = AQ1
        Avaltot(1) = AQ2
        Avaltot(2) = AQ3
        Dim Alabtot(2) As String
        ' The labels reverse the field order so each total sits under its own year: the Ano1
        ' totals belong to the year two back, which xAno3 holds.
        Alabtot(0) = xAno3
        Alabtot(1) = xAno2
        Alabtot(2) = xAno1
        '
        ' Sit 1 ano 1
        '
        Chart1.Series("Default1").Points.DataBindXY(Alab1, Aval1)
        '
        ' Sit 2 ano 2
        '
        Chart1.Series("Default2").Points.DataBindXY(Alab2, Aval2)
        '
        ' Sit 3 ano 3
        '
        Chart1.Series("Default3").Points.DataBindXY(Alab3, Aval3)
        '
        ' Associar series a areas
        '
        Chart1.Series("Default1").ChartArea = "Area1"
        Chart1.Series("Default2").ChartArea = "Area2"
        Chart1.Series("Default3").ChartArea = "Area3"
        '
        ' Totais
        '
        Chart2.Series("Series1").Points.DataBindXY(Alabtot, Avaltot)
        Chart2.Series("Series1").ChartArea = "Default"
        Chart2.Series("Series1").ShowLabelAsValue = True
        '
        Chart1.Series("Default1").Type = Dundas.Charting.WinControl.SeriesChartType.Column
        Chart1.Series("Default2").Type = Dundas.Charting.WinControl.SeriesChartType.Column
        Chart1.Series("Default3").Type = Dundas.Charting.WinControl.SeriesChartType.Column
        '
        ' Efeito de largura da barra
        '
        Chart1.Series("Default1").Item("PointWidth") = "0.8"
        Chart1.Series("Default2").Item("PointWidth") = "0.8"
        Chart1.Series("Default3").Item("PointWidth") = "0.8"
        '
        Chart1.Series("Default1").ShowLabelAsValue = True
        Chart1.Series("Default2").ShowLabelAsValue = True
        Chart1.Series("Default3").ShowLabelAsValue = True
        '
        Chart1.Series("Default1").Item("BarLabelStyle") = "Center"
        Chart1.Series("Default2").Item("BarLabelStyle") = "Center"
        Chart1.Series("Default3").Item("BarLabelStyle") = "Center"
        '
        Chart1.ChartAreas("Area1").Area3DStyle.Enable3D = False
        Chart1.ChartAreas("Area2").Area3DStyle.Enable3D = False
        Chart1.ChartAreas("Area3").Area3DStyle.Enable3D = False
        '
        Chart1.Series("Default1").Item("DrawingStyle") = "Default"
        Chart1.Series("Default2").Item("DrawingStyle") = "Default"
        Chart1.Series("Default3").Item("DrawingStyle") = "Default"
        '
        ' Escala Maxima e minima
        '
        Chart1.ChartAreas("Area1").AxisY.Minimum = 0
        ' All three areas get the same maximum from dgmax: it is raised by a quarter, rounded up
        ' to the next hundred, and given 5 of headroom. Example: dgmax 37 gives 46.25, the ceiling
        ' of 0.4625 is 1, so the axis tops out at 105. A dgmax of 410 gives 512.5, which rounds up
        ' to 600, for an axis of 605.
        Chart1.ChartAreas("Area1").AxisY.Maximum = Math.Ceiling(CDbl(dgmax) * 1.25 / 100) * 100 + 5
        Chart1.ChartAreas("Area2").AxisY.Minimum = 0
        Chart1.ChartAreas("Area2").AxisY.Maximum = Math.Ceiling(CDbl(dgmax) * 1.25 / 100) * 100 + 5
        Chart1.ChartAreas("Area3").AxisY.Minimum = 0
        Chart1.ChartAreas("Area3").AxisY.Maximum = Math.Ceiling(CDbl(dgmax) * 1.25 / 100) * 100 + 5
        '
        Chart1.DataBind()
        Chart1.Refresh()
        Chart2.ChartAreas("Default").AxisY.Minimum = 0
        ' The totals chart scales from dgmaxtot, which is at least 1000, plus a fifth.
        Chart2.ChartAreas("Default").AxisY.Maximum = Round(dgmaxtot * 1.2, -2)
        Chart2.DataBind()
        Chart2.Refresh()
        '
        Gauge1.CircularGauges("Default").Pointers(0).Value = A1TaxaConv
        Gauge2.CircularGauges("Default").Pointers(0).Value = A2TaxaConv
        Gauge3.CircularGauges("Default").Pointers(0).Value = A3TaxaConv
        P1.Text = A1TaxaConv
        P2.Text = A2TaxaConv
        P3.Text = A3TaxaConv
        '
        T1.Text = "Total " + RTrim(Format(A1TotQ, "###,###,##0"))
        T2.Text = "Total " + RTrim(Format(A2TotQ, "###,###,##0"))
        T3.Text = "Total " + RTrim(Format(A3TotQ, "###,###,##0"))

    End Function
    ''' <summary>
    ''' Toggles the client box between narrow code mode and wide name mode. Going wide moves the
    ''' button to mRig. Going narrow first runs xPosCli so the chosen name becomes a code, then
    ''' hands focus to the vendor box.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            xPosCli()
            sVendCode.Focus()
        End If
        sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        ' This is tested after the width toggle above. A box that was just narrowed reloads codes,
        ' and a widened one loads names in NORVALIA2 order.
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            End While
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
                sx_GoTop()
                While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                    sx_Skip(1)
                End While
        End If
        sx_Close()

    End Sub
    ''' <summary>
    ''' Same toggle for the vendor box. Unlike the client name list, its name list is read without
    ''' setting an index order, and going narrow calls xPosVend without moving focus.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
        End If
        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            End While
        Else
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()


    End Sub
    ''' <summary>
    ''' Entering the vendor box while the client box is wide converts the client name to a code, so
    ''' the client box does not stay in name mode.
    ''' </summary>
    Private Sub sVendCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sVendCode.Enter
        If sCliCode.Width = mWid2 Then xPosCli()

    End Sub
    ''' <summary>
    ''' Works together with btnOK_Click: when the button takes focus, a vendor shown by name is
    ''' replaced by its code, because xCalcOrc uses the vendor box text as the I_VEND filter.
    ''' </summary>
    Private Sub btnOK_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.GotFocus
        If sVendCode.Width = mWid2 Then xPosVend()

    End Sub
    ''' <summary>
    ''' Escape closes the form the same way as Cancel.
    ''' </summary>
    Private Sub PCFK70_Totais_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Escape Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Returns the client box to narrow code mode and replaces its text with the C_CLIENT of the
    ''' record that the NORVALIA2 seek positions on. Before the seek, the text is padded with spaces
    ''' and cut to 35 characters, so "ABC" is looked up as ABC followed by 32 spaces. The code
    ''' passes through mCliCode on its way to the box.
    ''' </summary>
    Public Function xPosCli()
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim wCli As String
        wCli = sCliCode.Text
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        sx_Seek(Mid(wCli + Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()


    End Function
    ''' <summary>
    ''' Looks up the vendor name with sx_Locate on A_NAME and puts the matching A_CODE in the box.
    ''' When no record matches, the box is cleared, which drops the vendor filter in xCalcOrc.
    ''' </summary>
    Public Function xPosVend()
        VendControl.Location = New Point(mLef, mTop2)
        Dim wVen As String
        wVen = Trim(sVendCode.Text)
        XUSE(fPCFVEN, "SHARE")
        ' The name is quoted with single quotes unless it contains one, in which case double
        ' quotes are used, so a name such as A'B becomes A_NAME = "A'B".
        Dim wQ As String = "'"
        If wVen.Contains("'") Then wQ = """"
        If sx_Locate("A_NAME = " + wQ + wVen + wQ, 0, 0) Then
            wVen = sx_GetString("A_CODE")
        Else
            wVen = ""
        End If
        sx_Close()
        sVendCode.Width = mWid1
        sVendCode.Text = wVen
        sVendCode.Refresh()
    End Function
End Class
