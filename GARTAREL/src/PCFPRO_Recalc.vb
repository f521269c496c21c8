' Builds a per-product table of quantities sold, taken from stock movements. The calculate button
' first makes sure the statistics table and its TIPO+CHAVE+ANO index exist. It then adds one "P1"
' row per product for the current year and the two years before. Last, it walks the movements from
' the operator's chosen year and month and adds each qualifying quantity to that product's monthly
' column. The first pass must run before the second, because the second only updates rows it finds
' and never appends.
Imports Apollo.ApolloAPI

Public Class PCFPRO_Recalc

    Private Sub PCFPRO_Recalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The three years offered match the three yearly rows that the calculation creates for
        ' each product.
        sAno.Items.Add(Today.Year)
        sAno.Items.Add(Today.Year - 1)
        sAno.Items.Add(Today.Year - 2)
        sAno.Text = Today.Year
        'Message
        mMsg = ""
        mMsg = mMsg + "OPÇÃO PARA UTILIZAÇÃO FUTURA" & ControlChars.CrLf & ControlChars.CrLf
        mMsg = mMsg + "Este programa cria um ficheiro de Estatístico de quantidades vendidas a partir da data indicada pelo Operador."
        Label05.Text = mMsg
        NicePanel05.HeaderText = "Notas"
    End Sub

    Private Sub btnRetorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing closes the form; no tables stay open between clicks because each calculation
        ' ends with sx_CloseAll.
        MyBase.Dispose()
    End Sub

    Private Sub btnCalcula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcula.Click
        ' The table is created only when its file is missing, so an existing table keeps its rows
        ' and totals.
        If Not IO.File.Exists(fPCFSTA & ".DBF") Then xcreatePCFSTA()

        Dim mAnoIncio = sAno.Text
        Dim mMesInicio = sMes.Text

        ' Products are read in PCFPRO1 order under a shared open, while the statistics table is
        ' opened exclusively because this routine appends and rewrites its rows.
        Dim A_PCFPRO As Object = XUSE(fPCFPRO, "SHARE") : sx_SetOrder(sx_TagArea("PCFPRO1"))
        Dim A_PCFSTA As Object = XUSE(fPCFSTA, "EXCLUSIVE") : sx_SetOrder(sx_TagArea("PCFSTA1"))

        sx_Select(A_PCFPRO) : sx_GoTop()
        While sx_Eof() = False
            Dim mPRODUTO = sx_GetString("P_PRODUCT")
            sx_Select(A_PCFSTA)
            ' The key follows the PCFSTA1 expression TIPO+CHAVE+ANO; a miss leaves the area at end
            ' of file, and a blank row is then appended and committed.
            sx_Seek("P1" & mPRODUTO & Today.Year.ToString)
            If sx_Eof() = True Then
                sx_AppendBlank() : sx_PutString("TIPO", "P1") : sx_PutString("CHAVE", mPRODUTO) : sx_PutString("ANO", Today.Year.ToString) : sx_Commit()
            End If
            sx_Seek("P1" & mPRODUTO & (Today.Year - 1.ToString))
            If sx_Eof() = True Then
                sx_AppendBlank() : sx_PutString("TIPO", "P1") : sx_PutString("CHAVE", mPRODUTO) : sx_PutString("ANO", (Today.Year - 1.ToString)) : sx_Commit()
            End If
            sx_Seek("P1" & mPRODUTO & (Today.Year - 2.ToString))
            If sx_Eof() = True Then
                sx_AppendBlank() : sx_PutString("TIPO", "P1") : sx_PutString("CHAVE", mPRODUTO) : sx_PutString("ANO", (Today.Year - 2.ToString)) : sx_Commit()
            End If
            ' The product area must be reselected before skipping, since the skip moves whichever
            ' area is current.
            sx_Select(A_PCFPRO) : sx_Skip(1)
        End While
        sx_CloseAll()

        ' ahora generamos la informacion
        Dim mListDocs As Object = "FCD$"

        ' mListDocs holds the accepted document types and mStatus, copied to LastDocOKKey, the
        ' accepted status codes; InStr tests each field against them by containment.
        mStatus = "CBX"

        Dim A_PCFMOV As Object = XUSE(fPCFMOV, "SHARE") : sx_SetOrder(sx_TagArea("PCFMOV5"))
        A_PCFSTA = XUSE(fPCFSTA, "EXCLUSIVE") : sx_SetOrder(sx_TagArea("PCFSTA1"))

        sx_Select(A_PCFMOV)

        ' With soft seek, a missing exact key positions on the next key rather than at end of
        ' file; the loop then reads on to the end with no upper bound.
        Dim mSeek = sAno.Text + sMes.Text + "01"

        sx_SetSoftSeek(True)
        sx_Seek(mSeek)
        sx_SetSoftSeek(False) ' as the other soft seeks do: the statistics seeks below and later screens seek exactly

        Dim DocOKKey As Object, LastDocOKKey As Object, NewDate As Object
        LastDocOKKey = mStatus
        Dim mProcessados As Double = 0

        While sx_Eof() = False
            ' Only type "2" movements with an accepted type, an accepted status and a non-blank
            ' product are added.
            If sx_GetString("A_TYPE") = "2" Then
                mProduct = sx_GetString("A_PRODUCT") : mDocTp = sx_GetString("A_DOC_TP") : mStatus = sx_GetString("A_STATUS")
                DocOKKey = True
                If InStr(mListDocs, mDocTp) <= 0 Then DocOKKey = False
                If InStr(LastDocOKKey, mStatus) <= 0 Then DocOKKey = False
                If Trim(mProduct) = "" Then DocOKKey = False
                If DocOKKey = True Then
                    ' A blank date falls back to xNodate; otherwise the date's year chooses the
                    ' statistics row and its month chooses the column.
                    If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then NewDate = xNodate Else NewDate = CDate(Dranovik4.xx_GetDateString("A_DATE"))
                    Dim mAAAAMMDD = Format(NewDate, "yyyyMMdd")
                    mAnoIncio = Mid(mAAAAMMDD, 1, 4)
                    mMesInicio = Mid(mAAAAMMDD, 5, 2)
                    mQuant = sx_GetDouble("A_QUANT") : mUnit = sx_GetDouble("A_UNIT") : mCusto = sx_GetDouble("A_CUSTOS")
                    ' Type "C" quantities are subtracted: a "C" movement of 5 dated March 2024
                    ' lowers V03 of row "P1"+product+"2024" by 5.
                    If mDocTp = "C" Then mQuant = mQuant * -1
                    sx_Select(A_PCFSTA) : sx_Seek("P1" + mProduct & mAnoIncio)
                    ' Rows exist only for the three years created above, so a movement from any
                    ' other year is neither added nor counted; totals are added to, not reset, so
                    ' a second run over the same period adds the same quantities again.
                    If sx_Eof() = False Then
                        mProcessados = mProcessados + 1
                        If mMesInicio = "01" Then sx_PutDouble("V01", sx_GetDouble("V01") + mQuant)
                        If mMesInicio = "02" Then sx_PutDouble("V02", sx_GetDouble("V02") + mQuant)
                        If mMesInicio = "03" Then sx_PutDouble("V03", sx_GetDouble("V03") + mQuant)
                        If mMesInicio = "04" Then sx_PutDouble("V04", sx_GetDouble("V04") + mQuant)
                        If mMesInicio = "05" Then sx_PutDouble("V05", sx_GetDouble("V05") + mQuant)
                        If mMesInicio = "06" Then sx_PutDouble("V06", sx_GetDouble("V06") + mQuant)
                        If mMesInicio = "07" Then sx_PutDouble("V07", sx_GetDouble("V07") + mQuant)
                        If mMesInicio = "08" Then sx_PutDouble("V08", sx_GetDouble("V08") + mQuant)
                        If mMesInicio = "09" Then sx_PutDouble("V09", sx_GetDouble("V09") + mQuant)
                        If mMesInicio = "10" Then sx_PutDouble("V10", sx_GetDouble("V10") + mQuant)
                        If mMesInicio = "11" Then sx_PutDouble("V11", sx_GetDouble("V11") + mQuant)
                        If mMesInicio = "12" Then sx_PutDouble("V12", sx_GetDouble("V12") + mQuant)
                    End If
                    ' Returning to the movement area is needed before the skip below advances it.
                    sx_Select(A_PCFMOV)
                End If
            End If
            sx_Skip(1)
        End While

        sx_CloseAll()
        ' The count shows movements added to a statistics row, not every movement read.
        MsgBox("Número de registos processados:" & mProcessados, MsgBoxStyle.OkOnly + MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Creates the table with 15 fields: three character key parts and twelve monthly columns with
    ''' two decimals. It then opens the table exclusively to build the PCFSTA1 tag that both passes
    ''' seek on.
    ''' </summary>
    Function xcreatePCFSTA()
        Dim mTableLabel As Object : Dim mKeyLabel As Object
        Dim mCreated As Object : Dim mFieldNumber As Integer = 15
        mTableLabel = fPCFSTA & ".DBF" : mKeyLabel = fPCFSTA & ".CDX"
        mCreated = sx_CreateNew(mTableLabel, "PCFSTA", SDEFOX, mFieldNumber)
        sx_CreateField("TIPO", "C", 2, 0)
        sx_CreateField("CHAVE", "C", 16, 0)
        sx_CreateField("ANO", "C", 4, 0)
        sx_CreateField("V01", "N", 18, 2)
        sx_CreateField("V02", "N", 18, 2)
        sx_CreateField("V03", "N", 18, 2)
        sx_CreateField("V04", "N", 18, 2)
        sx_CreateField("V05", "N", 18, 2)
        sx_CreateField("V06", "N", 18, 2)
        sx_CreateField("V07", "N", 18, 2)
        sx_CreateField("V08", "N", 18, 2)
        sx_CreateField("V09", "N", 18, 2)
        sx_CreateField("V10", "N", 18, 2)
        sx_CreateField("V11", "N", 18, 2)
        sx_CreateField("V12", "N", 18, 2)
        sx_CreateExec() : sx_Close()
        Dim UseTable = sx_Use(mTableLabel, "PCFSTA", OPEN_EXCLUSIVE, SDEFOX)
        Dim UseKey = sx_IndexTag(mKeyLabel, "PCFSTA1", "TIPO+CHAVE+ANO", 0, 0, "")
        sx_Close()
    End Function

End Class
