' Works out the commission on collections for one salesperson or for all of them, shows the
' figures on the form and passes them to a report. The Load handler fills the salesperson grid and
' sets default dates. btnCalc_Click scans the documents table twice and leaves its results in the
' class fields: the first pass follows the received date, sorts paid amounts into age bands and
' picks the commission tier, and the second follows the document date to total sales.
' btnPrint_Click only becomes enabled after a calculation finishes. It rebuilds the temporary
' table with xCriaTempFile, writes the class fields as one record with xGravaDados and opens
' CRPrint. Each Apollo call works on the table opened last, so every step opens, uses and closes
' its own table before the next one starts.
Option Strict Off
Option Explicit On

Imports Microsoft.OFFICE.Interop
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices

Public Class PCF575_Print_Total_de_Cobranças
    ''' <summary>
    ''' Path of the temporary table without its extension, set in btnPrint_Click and used by both
    ''' xCriaTempFile and xGravaDados.
    ''' </summary>
    Private w_file As String
    ''' <summary>
    ''' Sums of the included received values in the age bands 0–95, 96–110 and over 110 days, filled
    ''' by btnCalc_Click and written to ACCUM1–ACCUM3.
    ''' </summary>
    Private mAccum1 As Double
    Private mAccum2 As Double
    Private mAccum3 As Double
    Private mP1 As Double
    Private mP2 As Double
    Private mP3 As Double
    ''' <summary>
    ''' mC1 is the commission on mAccum1 at the full tier, and mC2 is the commission on mAccum2 at
    ''' half the tier, both computed at the end of btnCalc_Click.
    ''' </summary>
    Private mC1 As Double
    Private mC2 As Double
    Private mC3 As Double
    ''' <summary>
    ''' Total age in days of the included type F documents, and their count in mNumFacts, so that
    ''' the two together give the average age.
    ''' </summary>
    Private mTotGaps As Object
    Private mNumFacts As Object
    ''' <summary>
    ''' Sales total for the period from the second pass of btnCalc_Click, with credit notes
    ''' subtracted.
    ''' </summary>
    Private mTotalFact As Object

    ''' <summary>
    ''' Fills the grid with code and name from PCFVEN, one row per record, then sets the default
    ''' dates and the notes text.
    ''' </summary>
    Private Sub PCF575_Print_Total_de_Cobranças_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' ** descarregar listas
        DranovikX.XUSE(Dranovik1.fPCFVEN, "SHARE")

        sVend.AllHeaderCaptions = "Cod" & ";" & "Vendedor"

        Dim NR As Object
        NR = Apollo.ApolloAPI.sx_RecCount
        sVend.MaxVisible = NR

        Apollo.ApolloAPI.sx_GoTop()

        ' xI follows the row just added by AddRow, so each record's code goes in column 0 and its
        ' name in column 1 of the same row.
        Dim xI As Object
        xI = 0

        While Apollo.ApolloAPI.sx_Eof = False
            sVend.AddRow()
            sVend.ItemText(xI, 0) = Apollo.ApolloAPI.sx_GetString("A_CODE")
            sVend.ItemText(xI, 1) = Apollo.ApolloAPI.sx_GetString("A_NAME")

            xI = xI + 1

            Apollo.ApolloAPI.sx_Skip(1)
        End While

        ' Closed here so that later XUSE calls for other tables start from nothing open.
        Apollo.ApolloAPI.sx_Close()


        ' Setting sDateFrom fires sDateFrom_ValueChanged, which moves sDateTo to the month's last
        ' day; the next line then overwrites it, so the default range runs from the 1st of the
        ' month to today.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        sDateTo.Value = Today
        lExtract.Visible = False

        ' Stays disabled until btnCalc_Click has filled the fields that xGravaDados writes.
        btnPrint.Enabled = False

        ' Default start of the year; documents with an invoice date before this are left out of
        ' the commission pass.
        sInicio.Text = DateSerial(Today.Year, 1, 1)

        ' ** mensagem de informação ao utilizador

        Dranovik1.mMsg = ""
        ' This text describes the thresholds and day bands used in btnCalc_Click, so it has to
        ' change with them.
        Dranovik1.mMsg = Dranovik1.mMsg & "O sistema determina o valor total de cobranças efectuadas durante o período especificado. "
        Dranovik1.mMsg = Dranovik1.mMsg & "Com base neste valor determina o escalão de comissões aplicável: 35,000 - 59,999 = 1%, 60,000 a 79,999 = 1.5%, "
        Dranovik1.mMsg = Dranovik1.mMsg & "80,000 a 124,999 = 2%, 125,000 ou superior = 2.5%"

        Dranovik1.mMsg = Dranovik1.mMsg & vbCrLf & vbCrLf
        Dranovik1.mMsg = Dranovik1.mMsg & "Esse escalão é aplicado no total de cobranças até 95 dias. No total de cobranças entre 96 e 110 dias é aplicada "
        Dranovik1.mMsg = Dranovik1.mMsg & "uma comissão igual a metade do escalão acima e para cobranças a mais de 110 dias não há lugar a comissão."

        Dranovik1.mMsg = Dranovik1.mMsg & vbCrLf & vbCrLf
        Dranovik1.mMsg = Dranovik1.mMsg & "O sistema cálcula ainda o total de vendas durante o período "
        Dranovik1.mMsg = Dranovik1.mMsg & "(atenção: este cálculo é apenas um extra e não está relacionado com o cálculo de comissões)."

        Dranovik1.mMsg = Dranovik1.mMsg & vbCrLf & vbCrLf
        Dranovik1.mMsg = Dranovik1.mMsg & "Só entram neste cálculo documentos na Situação C (totalmente pagos)"

        Label05.Text = Dranovik1.mMsg
        NicePanel05.HeaderText = "Notas"

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Deletes any earlier DBF and CDX first so that sx_CreateNew starts from an empty file. It
    ''' then defines one field per value put by xGravaDados, whose field names must match these. The
    ''' file is closed at the end so that xGravaDados can reopen it exclusively.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        ' File.Delete does not throw when the file is absent, so a first run with no earlier table
        ' goes through.
        System.IO.File.Delete(w_file & ".DBF")
        System.IO.File.Delete(w_file & ".CDX")


        Dim ret As Object
        Dim tempField As Object
        Dim Opts As Integer = 17

        tempField = Apollo.ApolloAPI.sx_CreateNew((w_file & ".DBF"), "Tmp", Dranovik1.SDEFOX, Opts)

        Apollo.ApolloAPI.sx_CreateField("VEND", "C", 4, 0)
        Apollo.ApolloAPI.sx_CreateField("VENDNM", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("DATA_DE", "D", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("DATA_TO", "D", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("DATA_INI", "D", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("ACCUM1", "N", 12, 2)
        Apollo.ApolloAPI.sx_CreateField("ACCUM2", "N", 12, 2)
        Apollo.ApolloAPI.sx_CreateField("ACCUM3", "N", 12, 2)
        Apollo.ApolloAPI.sx_CreateField("PCT1", "N", 5, 2)
        Apollo.ApolloAPI.sx_CreateField("PCT2", "N", 5, 2)
        Apollo.ApolloAPI.sx_CreateField("PCT3", "N", 5, 2)
        Apollo.ApolloAPI.sx_CreateField("COMM1", "N", 12, 2)
        Apollo.ApolloAPI.sx_CreateField("COMM2", "N", 12, 2)
        Apollo.ApolloAPI.sx_CreateField("COMM3", "N", 12, 2)
        Apollo.ApolloAPI.sx_CreateField("GAPS", "N", 12, 0)
        Apollo.ApolloAPI.sx_CreateField("FACTS", "N", 12, 0)
        Apollo.ApolloAPI.sx_CreateField("VALOR", "N", 12, 2)

        ret = Apollo.ApolloAPI.sx_CreateExec()

        Apollo.ApolloAPI.sx_Close()

    End Function

    ''' <summary>
    ''' Looks up the salesperson's name, then appends exactly one record holding the form dates and
    ''' every class field set by btnCalc_Click.
    ''' </summary>
    Function xGravaDados()

        ' *** ir buscar designacao
        ' *  nome vendedor
        DranovikX.XUSE(Dranovik1.fPCFVEN, "SHARE")

        ' Seeks the code typed in sVend on tag PCFVEN1; the name is only read when the seek lands
        ' on a record.
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFVEN1"))
        Apollo.ApolloAPI.sx_Seek(sVend.EditText)

        Dim xVen As Object
        If Apollo.ApolloAPI.sx_Eof = 0 Then
            xVen = Apollo.ApolloAPI.sx_GetString("A_NAME")
        End If

        Apollo.ApolloAPI.sx_Close()

        ' *& grava dados no ficheiro
        Dim rc As Object
        ' Opens the table just created by xCriaTempFile, so that call must come first.
        rc = Apollo.ApolloAPI.sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)


        Apollo.ApolloAPI.sx_AppendBlank()
        Apollo.ApolloAPI.sx_PutString("VEND", sVend.EditText)
        Apollo.ApolloAPI.sx_PutString("VENDNM", xVen)
        Apollo.ApolloAPI.sx_PutDateString("DATA_DE", sDateFrom.Text)
        Apollo.ApolloAPI.sx_PutDateString("DATA_TO", sDateTo.Text)
        Apollo.ApolloAPI.sx_PutDateString("DATA_INI", sInicio.Text)
        Apollo.ApolloAPI.sx_PutDouble("ACCUM1", mAccum1)
        Apollo.ApolloAPI.sx_PutDouble("ACCUM2", mAccum2)
        Apollo.ApolloAPI.sx_PutDouble("ACCUM3", mAccum3)
        Apollo.ApolloAPI.sx_PutDouble("PCT1", mP1)
        Apollo.ApolloAPI.sx_PutDouble("PCT2", mP2)
        Apollo.ApolloAPI.sx_PutDouble("PCT3", mP3)
        Apollo.ApolloAPI.sx_PutDouble("COMM1", mC1)
        Apollo.ApolloAPI.sx_PutDouble("COMM2", mC2)
        Apollo.ApolloAPI.sx_PutDouble("COMM3", mC3)
        Apollo.ApolloAPI.sx_PutDouble("GAPS", mTotGaps)
        Apollo.ApolloAPI.sx_PutDouble("FACTS", mNumFacts)
        Apollo.ApolloAPI.sx_PutDouble("VALOR", mTotalFact)
        ' Commits and closes everything so the report reads a finished file.
        Apollo.ApolloAPI.sx_Commit()

        Apollo.ApolloAPI.sx_CloseAll()

    End Function

    ''' <summary>
    ''' Builds the temporary table, sets the report options in Dranovik1, and shows CRPrint if the
    ''' report file exists.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' *** CR parametros
        Dranovik1.mPrtFilter = ""
        Dranovik1.mRepName = "Cálculo de Comissões"
        ' A fixed name in the temp folder, so each print replaces the previous table.
        w_file = Dranovik1.mTempFolder & "T0000575"

        xCriaTempFile(w_file)

        xGravaDados()

        Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCF575.rpt"
        Dranovik1.mSubRep = ""
        Dranovik1.mPrtFilter = ""
        Dranovik1.mChangeSeq = False
        Dranovik1.mSelectedSort = ""


        ' *** se programa nao existe 
        If System.IO.File.Exists(Dranovik1.mReport) = False Then
            Me.Cursor = System.Windows.Forms.Cursors.Default
            MsgBox("O mapa " & Dranovik1.mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim f As New CRPrint

        f = New CRPrint
        f.ShowDialog()
        f.Dispose()


        Me.Cursor = System.Windows.Forms.Cursors.Default

        ' The form closes once the report dialog returns.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' First pass: commission on paid documents by received date. Second pass: sales by document
    ''' date. Both passes apply the vendor filter and the sIva choice.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        Dim xDDE As Object
        Dim xNR As Object
        Dim Dv1 As Object
        Dim Dv2 As Object
        Dim Dv22 As Object
        Dim Dv3 As Object
        Dim xVal As Object
        Dim xNomeVen As Object
        Dim xIncl As Object
        Dim xDTr As Date
        Dim xType As Object
        Dim xAgeInv As Object
        Dim xDATREC As Object
        Dim xDataFac As Object
        Dim xTMP As Object
        Dim Str1 As String

        Dim novaDde As Object
        Dim p10 As Object
        Dim p15 As Object
        Dim p20 As Object
        Dim p25 As Object
        Dim P As Object
        Dim mVlrRec As Object

        ' Start date as yyyyMMdd, the key used by both soft seeks.
        Str1 = Format(sDateFrom.Value, "yyyyMMdd")

        Format(sDateTo.Value, "yyyyMMdd")

        ' *& normal
        sTotVen.Text = 0
        sTotVen.Refresh()

        DranovikX.XUSE(Dranovik1.fPCFFCT, "SHARE")
        ' With soft seek on, the seek stops at the first key at or after Str1, so the scan starts
        ' at the first document received on or after sDateFrom.
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFCT7"))
        Apollo.ApolloAPI.sx_SetSoftSeek(True)
        Apollo.ApolloAPI.sx_Seek(Str1)
        Apollo.ApolloAPI.sx_SetSoftSeek(False)

        ' Eof here means no key at or after the start date.
        If Apollo.ApolloAPI.sx_Eof = True Then
            MsgBox("Não existem documentos para essa data")
            Apollo.ApolloAPI.sx_Close()
            Exit Sub
        End If

        lExtract.Visible = True
        Label5.Visible = True
        lExtract.Refresh()

        ' Counters and class totals are reset so that running the calculation again does not add
        ' to the previous run.
        xNR = 0
        Dv1 = 0
        Dv2 = 0
        Dv22 = 0
        Dv3 = 0

        mAccum1 = 0
        mAccum2 = 0
        mAccum3 = 0

        mTotGaps = 0
        mNumFacts = 0

        ' The first record may already be past sDateTo. GoBottom then Skip(1) forces Eof so the
        ' loop does not run. A blank date, whose first character is a space, skips this test.
        If Mid(Apollo.ApolloAPI.sx_GetString("F_RECVD_DT"), 1, 1) <> Space(1) Then
            If CDate(xx_GetDateString("F_RECVD_DT")) > CDate(sDateTo.Value) Then
                Apollo.ApolloAPI.sx_GoBottom()
                Apollo.ApolloAPI.sx_Skip(1)
            End If
        End If

        While Apollo.ApolloAPI.sx_Eof = False
            xNR = xNR + 1

            ' Shows the current document number every 50 records as progress.
            If xNR Mod 50 = 0 Then
                Label5.Text = Apollo.ApolloAPI.sx_GetString("F_NUMBER")
                Label5.Refresh()
            End If

            Dranovik1.mType = Apollo.ApolloAPI.sx_GetString("F_TYPE")

            ' Only types F, C and $ count, and only those in status C (fully paid).
            If InStr("FC$", Dranovik1.mType) > 0 Then
                Dranovik1.mStatus = Apollo.ApolloAPI.sx_GetString("F_STATUS")

                If Dranovik1.mStatus = "C" Then

                    Dranovik1.mVend = Apollo.ApolloAPI.sx_GetString("F_VEND")
                    ' Received value, without IVA unless sIva is checked, and negated for credit
                    ' notes. Example: received 1230 with IVA 230 and sIva unchecked gives 1000, or
                    ' -1000 for type C.
                    xVal = Apollo.ApolloAPI.sx_GetDouble("F_RECVD")
                    Dranovik1.mIvaAmt = Apollo.ApolloAPI.sx_GetDouble("F_IVA")
                    If Not sIva.Checked = True Then
                        xVal = xVal - Dranovik1.mIvaAmt
                    Else
                        xVal = xVal
                    End If
                    If Dranovik1.mType = "C" Then xVal = xVal * -1

                    xType = Apollo.ApolloAPI.sx_GetDouble("F_DAYS_PP")

                    xDataFac = Apollo.ApolloAPI.sx_GetString("F_RECVD_DT")

                    ' A blank received date is replaced by mNodate.
                    If Mid(xDataFac, 1, 1) = Space(1) Then
                        mVlrRec = Dranovik1.mNodate
                    Else
                        mVlrRec = CDate(xx_GetDateString("F_RECVD_DT"))
                    End If

                    ' Age is the days from the invoice date to the received date, or from today
                    ' when the invoice date equals mNodate, and is clamped at 0. Example: invoiced
                    ' 1 Jan and received 10 Apr in a non-leap year gives 99 days, which falls in
                    ' the 96–110 band.
                    xDTr = xx_GetDateString("F_INV_DT")

                    If xDTr = Dranovik1.mNodate Then
                        xAgeInv = DateDiff(DateInterval.Day, Today, mVlrRec)
                    Else
                        xAgeInv = DateDiff(DateInterval.Day, xDTr, mVlrRec)
                    End If

                    If xAgeInv < 0 Then xAgeInv = 0

                    xIncl = True

                    ' Invoices before sInicio are dropped, and so are documents whose F_VEND
                    ' differs from the first 4 characters of sVend, when sVend is not empty.
                    If xDTr < CDate(sInicio.Text) Then xIncl = False

                    If Not sVend.EditText = "" Then
                        If Not Dranovik1.mVend = Mid(sVend.EditText, 1, 4) Then xIncl = False
                    End If

                    If xIncl = True Then

                        ' Dv1 sums every included value with its sign, and Dv2, Dv22 and Dv3 split
                        ' it by type F, C and $.
                        Dv1 = Dv1 + xVal ' *** total
                        If Dranovik1.mType = "F" Then Dv2 = Dv2 + xVal
                        If Dranovik1.mType = "C" Then Dv22 = Dv22 + xVal
                        If Dranovik1.mType = "$" Then Dv3 = Dv3 + xVal


                        ' Because the age is never negative, each included document lands in
                        ' exactly one band, so mAccum1+mAccum2+mAccum3 equals Dv1.
                        If xAgeInv >= 0 And xAgeInv <= 95 Then

                            mAccum1 = mAccum1 + xVal
                            sR1.Text = Format(mAccum1, "###,##0.00")

                        ElseIf xAgeInv >= 96 And xAgeInv <= 110 Then

                            mAccum2 = mAccum2 + xVal
                            sR2.Text = Format(mAccum2, "###,##0.00")

                        ElseIf xAgeInv > 110 Then
                            mAccum3 = mAccum3 + xVal
                            sR3.Text = Format(mAccum3, "###,##0.00")
                        End If

                        ' *** gaps & average
                        If Dranovik1.mType = "F" Then
                            mTotGaps = mTotGaps + xAgeInv
                            mNumFacts = mNumFacts + 1
                        End If

                    End If

                End If

            End If

            ' After moving on, the next record's received date is checked. The first one past
            ' sDateTo ends the scan, which relies on tag PCFFCT7 keeping records in F_RECVD_DT
            ' order. A blank date is compared as mNodate.
            Apollo.ApolloAPI.sx_Skip(1)

            If Apollo.ApolloAPI.sx_Eof = False Then
                If Mid(Apollo.ApolloAPI.sx_GetString("F_RECVD_DT"), 1, 1) = Space(1) Then
                    novaDde = Dranovik1.mNodate

                Else
                    novaDde = CDate(xx_GetDateString("F_RECVD_DT"))

                End If

                If novaDde > CDate(sDateTo.Value) Then
                    Apollo.ApolloAPI.sx_GoBottom()
                    Apollo.ApolloAPI.sx_Skip(1)
                End If
            End If

        End While

        Apollo.ApolloAPI.sx_CloseAll()

        p10 = 1
        p15 = 1.5
        p20 = 2
        p25 = 2.5

        ' The tier comes from the total Dv1. Example: Dv1 = 70,000 gives P = 1.5, so mAccum1 =
        ' 50,000 earns mC1 = 750 and mAccum2 = 10,000 earns mC2 = 10,000 × 1.5 / 100 / 2 = 75. A
        ' total below 35,000 gives 0.
        If Dv1 < 35000 Then
            P = 0
        ElseIf Dv1 < 60000 Then
            P = p10
        ElseIf Dv1 < 80000 Then
            P = p15
        ElseIf Dv1 < 125000 Then
            P = p20
        Else
            P = p25
        End If

        mC1 = (mAccum1 * P) / 100

        sR1.Text = Format(mAccum1, "###,##0.00")

        sP1.Text = P
        sC1.Text = Format(mC1, "###,##0.00")
        mC2 = (mAccum2 * P) / 100 / 2

        sR2.Text = Format(mAccum2, "###,##0.00")

        sP2.Text = P / 2
        sC2.Text = Format(mC2, "###,##0.00")

        sR3.Text = Format(mAccum3, "###,##0.00")

        ' Amounts received after more than 110 days earn no commission.
        sP3.Text = 0
        sC3.Text = 0


        ' The overall row shows the sum of the three bands, but the commission total only adds mC1
        ' and mC2.
        sRTot.Text = Format((mAccum1 + mAccum2 + mAccum3), "###,##0.00")

        sCTot.Text = Format((mC1 + mC2), "###,##0.00")

        '*** faturas
        x1.Text = Format(Dv2, "###,##0.00")
        x2.Text = Format(Dv3, "###,##0.00")
        x3.Text = Format(Dv22, "###,##0.00")


        ' *& total vendas no periodo
        DranovikX.XUSE(Dranovik1.fPCFFCT, "SHARE")
        ' Second pass on tag PCFFCT3, using the same soft seek on Str1. It ends on the first
        ' record whose F_INV_DT is past sDateTo.
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFCT3")) ' *** data doc
        Apollo.ApolloAPI.sx_SetSoftSeek(True)
        Apollo.ApolloAPI.sx_Seek(Str1)
        Apollo.ApolloAPI.sx_SetSoftSeek(False)

        ' With no documents from the start date on, printing is enabled and sTotVen keeps the 0
        ' set at the start.
        If Apollo.ApolloAPI.sx_Eof = True Then
            Apollo.ApolloAPI.sx_Close()
            btnPrint.Enabled = True
            Exit Sub
        End If

        lExtract.Visible = True
        Label5.Visible = True
        lExtract.Refresh()

        xNR = 0
        mTotalFact = 0

        If Mid(Apollo.ApolloAPI.sx_GetString("F_INV_DT"), 1, 1) <> Space(1) Then
            If CDate(xx_GetDateString("F_INV_DT")) > CDate(sDateTo.Value) Then
                Apollo.ApolloAPI.sx_GoBottom()
                Apollo.ApolloAPI.sx_Skip(1)
            End If
        End If

        While Apollo.ApolloAPI.sx_Eof = False
            xNR = xNR + 1

            If xNR Mod 50 = 0 Then
                Label5.Text = Apollo.ApolloAPI.sx_GetString("F_NUMBER")
                Label5.Refresh()
            End If

            Dranovik1.mType = Apollo.ApolloAPI.sx_GetString("F_TYPE")
            Dranovik1.mVend = Apollo.ApolloAPI.sx_GetString("F_VEND")

            ' Sales use F_TOTLIQ, without IVA unless sIva is checked, and negate credit notes. No
            ' status, sInicio or age filter applies here, only the vendor filter.
            If InStr("FC$", Dranovik1.mType) > 0 Then
                If (sIva.Checked = True) Then
                    xTMP = Apollo.ApolloAPI.sx_GetDouble("F_TOTLIQ")
                Else
                    xTMP = Apollo.ApolloAPI.sx_GetDouble("F_TOTLIQ") - Apollo.ApolloAPI.sx_GetDouble("F_IVA")
                End If
                If Dranovik1.mType = "C" Then xTMP = xTMP * -1

                xIncl = True
                If Not sVend.EditText = "" Then
                    If Not Dranovik1.mVend = Mid(sVend.EditText, 1, 4) Then xIncl = False
                End If

                If xIncl = True Then mTotalFact = mTotalFact + xTMP

            End If

            Apollo.ApolloAPI.sx_Skip(1)

            If Apollo.ApolloAPI.sx_Eof = False Then
                If Mid(Apollo.ApolloAPI.sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                    novaDde = Dranovik1.mNodate

                Else
                    novaDde = CDate(xx_GetDateString("F_INV_DT"))

                End If

                If novaDde > CDate(sDateTo.Value) Then
                    Apollo.ApolloAPI.sx_GoBottom()
                    Apollo.ApolloAPI.sx_Skip(1)
                End If
            End If
        End While

        Apollo.ApolloAPI.sx_CloseAll()

        ' Printing is only enabled here and in the early exit above, so xGravaDados always runs
        ' after a full calculation.
        btnPrint.Enabled = True

        sTotVen.Text = Format(mTotalFact, "###,##0.00")

        Label5.Text = "Completo"
        Label5.Refresh()
    End Sub

    ''' <summary>
    ''' Sets sDateTo to the day before the same day of the next month. Example: 1 Mar gives 31 Mar,
    ''' and 31 Jan goes to 28 Feb and then to 27 Feb.
    ''' </summary>
    Private Sub sDateFrom_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sDateFrom.ValueChanged

        sDateTo.Value = DateAdd(DateInterval.Day, -1, _
                        DateAdd(DateInterval.Month, 1, CDate(sDateFrom.Value)))

    End Sub

    ''' <summary>
    ''' Only changes the warning text; btnCalc_Click reads sIva.Checked itself to decide whether IVA
    ''' is included.
    ''' </summary>
    Private Sub sIva_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sIva.CheckedChanged
        If sIva.Checked = True Then
            Label7.Text = "Atenção: Valores das Vendas no Período com IVA"
        Else
            Label7.Text = "Atenção: Valores das Vendas no Período sem IVA"
        End If
    End Sub
End Class
