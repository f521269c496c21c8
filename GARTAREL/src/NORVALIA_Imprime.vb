' Builds a customer list report from filter criteria the user picks on this form. On load, four
' pickers (seller, type, region, department) are filled from shared tables, each read top to
' bottom with the same cursor loop. Print first recreates an empty temp DBF with a CDX tag on
' CODIGO, then copies each customer row that passes every filter into it, then opens CRPrint. The
' order matters: xExtraiDados reopens the file named by w_file and sets the TmpCdx1 tag, so
' xCriaTempFile must run first. All sx_ calls act on the currently selected work area, so the code
' selects an area before it reads, writes or skips.
Imports Apollo

Public Class NORVALIA_Imprime

    ''' <summary>
    ''' Base path of the temp table without extension. It is set in btnPrint_Click and read by
    ''' xExtraiDados, while xCriaTempFile gets it through a ByRef parameter of the same name that
    ''' hides this field.
    ''' </summary>
    Dim w_file As String

    Private Sub NORVALIA_Imprime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The sx_ calls that follow act on the table just opened, so each table is read fully and
        ' closed before the next one is opened.
        XUSE(fPCFVEN, "SHARE")

        sVend.AllHeaderCaptions = "Cod;Nome"

        Dim mCount, k As Integer

        mCount = ApolloAPI.sx_RecCount()

        sVend.MaxVisible = mCount

        ApolloAPI.sx_GoTop()
        ' k is the index of the row AddRow just appended, so the first record lands in row 0, the
        ' second in row 1, and so on.
        k = 0
        ' sx_Eof returns 0 while a record is current, so the loop stops once sx_Skip moves past
        ' the last record.
        While ApolloAPI.sx_Eof() = 0

            sVend.AddRow()

            sVend.ItemText(k, 0) = ApolloAPI.sx_GetString("A_CODE")
            sVend.ItemText(k, 1) = ApolloAPI.sx_GetString("A_NAME")

            k = k + 1
            ApolloAPI.sx_Skip(1)

        End While

        ApolloAPI.sx_Close()


        XUSE(fPCFTIP, "SHARE")

        sType.AllHeaderCaptions = "Cod;Tipo"

        mCount = ApolloAPI.sx_RecCount()

        sType.MaxVisible = mCount

        ApolloAPI.sx_GoTop()
        k = 0
        While ApolloAPI.sx_Eof() = 0

            sType.AddRow()

            sType.ItemText(k, 0) = ApolloAPI.sx_GetString("T_CODE")
            sType.ItemText(k, 1) = ApolloAPI.sx_GetString("T_NAME")

            k = k + 1
            ApolloAPI.sx_Skip(1)

        End While

        ApolloAPI.sx_Close()

        XUSE(fPCFREG, "SHARE")

        sRegion.AllHeaderCaptions = "Cod;Região"

        mCount = ApolloAPI.sx_RecCount()

        sRegion.MaxVisible = mCount

        ApolloAPI.sx_GoTop()
        k = 0
        While ApolloAPI.sx_Eof() = 0

            sRegion.AddRow()

            sRegion.ItemText(k, 0) = ApolloAPI.sx_GetString("R_CODE")
            sRegion.ItemText(k, 1) = ApolloAPI.sx_GetString("R_NAME")

            k = k + 1
            ApolloAPI.sx_Skip(1)

        End While

        ApolloAPI.sx_Close()

        XUSE(fPCFDPT, "SHARE")

        sDpt.AllHeaderCaptions = "Cod;Deptº"

        mCount = ApolloAPI.sx_RecCount()

        sDpt.MaxVisible = mCount

        ApolloAPI.sx_GoTop()
        k = 0
        While ApolloAPI.sx_Eof() = 0

            sDpt.AddRow()

            sDpt.ItemText(k, 0) = ApolloAPI.sx_GetString("A_CODE")
            sDpt.ItemText(k, 1) = ApolloAPI.sx_GetString("A_NAME")

            k = k + 1
            ApolloAPI.sx_Skip(1)

        End While

        ApolloAPI.sx_Close()

        mMsg = "Esta opção permite a impressão de uma lista de Clientes." & vbCrLf & vbCrLf

        mMsg = mMsg & "Este ecrã serve para definir um Critério de Selecção, isto é, indicar que se pretende imprimir a listagem apenas para um determinado conjunto de Clientes."

        Label6.Text = mMsg

        ' Active starts checked, so customers with status "A" are included unless the user clears
        ' it.
        sActive.Checked = True

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        ' Closes the form without building or printing anything.
        Me.Dispose()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim mCRY As CRPrint

        Me.Cursor = Cursors.WaitCursor

        ' The temp file name is fixed, so each print overwrites the previous temp table.
        w_file = mTempFolder & "T0000CLI"

        xCriaTempFile(w_file)

        xExtraiDados()

        ' The report settings go into shared variables before CRPrint is created; mSelectedSort
        ' names CODIGO, the temp field that TmpCdx1 indexes.
        mReport = mPath8 & "CR_NORVALIA1.rpt"

        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = "CODIGO"
        mFunction = ""
        mRepName = "Lista de Clientes"


        Me.Cursor = Cursors.Default

        ' When the report file is missing, the handler returns and leaves the form open, although
        ' the temp table has already been filled.
        If Not System.IO.File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        mCRY = New CRPrint

        ' ShowDialog blocks until the viewer closes, and only then is this form disposed.
        mCRY.ShowDialog()
        mCRY.Dispose()

        Me.Dispose()

    End Sub

    Function xCriaTempFile(ByRef w_file As String)

        ' File.Delete raises no error for a missing file, so the first run works before any temp
        ' file exists.
        System.IO.File.Delete(w_file & ".DBF")

        Dim w_fileCDX As String

        w_fileCDX = w_file & ".CDX"

        System.IO.File.Delete(w_fileCDX)

        Dim resposta, w_dx As Integer

        ' 15 equals the number of sx_CreateField calls below.
        w_dx = 15

        resposta = ApolloAPI.sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_dx)

        'insert the fields

        ApolloAPI.sx_CreateField("CODIGO", "C", 8, 0)
        ApolloAPI.sx_CreateField("NOME", "C", 40, 0)
        ApolloAPI.sx_CreateField("TIPO", "C", 1, 0)
        ApolloAPI.sx_CreateField("STATUS", "C", 1, 0)
        ApolloAPI.sx_CreateField("CLASSE", "C", 1, 0)
        ApolloAPI.sx_CreateField("NIVEL", "C", 1, 0)
        ApolloAPI.sx_CreateField("REGIAO", "C", 4, 0)
        ApolloAPI.sx_CreateField("DIAS_PP", "N", 3, 0)
        ' Five digits with two decimals, so values up to 99.99 fit, for example 12.50.
        ApolloAPI.sx_CreateField("DESCT_PP", "N", 5, 2)
        ApolloAPI.sx_CreateField("PLAFOND", "N", 12, 0)
        ApolloAPI.sx_CreateField("VEND", "C", 4, 0)
        ApolloAPI.sx_CreateField("DEPT", "C", 2, 0)
        ApolloAPI.sx_CreateField("LOCAL", "C", 30, 0)
        ApolloAPI.sx_CreateField("GRUPO", "C", 7, 0)
        ApolloAPI.sx_CreateField("TEL", "C", 20, 0)

        ' The structure is written, then the file is closed and reopened exclusively so the CODIGO
        ' tag can be built on it.
        ApolloAPI.sx_CreateExec()
        ApolloAPI.sx_Close()

        resposta = ApolloAPI.sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

        '1.  Código
        '2.  Nome
        '3.  Tipo
        '4.  Status
        '5.  Classe
        '6.  Nível
        '7.  Região
        '8.  Dias P.P.
        '9.  Desct. P.P.
        '10.  Plafond
        '11.  Vendedor
        '12. Departamento
        '13. Localidade
        '14. Grupo
        '15. Telefone 1

        resposta = ApolloAPI.sx_IndexTag(w_fileCDX, "TmpCdx1", "CODIGO", 0, 0, "")

        ' The temp table is left closed, and xExtraiDados reopens it.
        ApolloAPI.sx_Close()

    End Function

    Function xExtraiDados()

        ' w_area and wT_area keep the work areas of the source and temp tables, so the loop can
        ' switch between them.
        Dim w_area, wT_area, w_x As Integer

        Dim k, w_count As Double

        ' The customer table is opened shared and read in NORVALIA1 order.
        w_area = XUSE(fNORVALIA, "SHARE")

        ' Source rows are visited and appended in NORVALIA1 order, while the temp table's active
        ' order is its CODIGO tag.
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA1"))

        wT_area = ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("TmpCdx1"))

        ' sx_Use made the temp table current, so the source must be selected again before GoTop.
        ApolloAPI.sx_Select(w_area)

        ApolloAPI.sx_GoTop()

        Dim mYes As Boolean

        k = 0

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250

        While ApolloAPI.sx_Eof() = 0

            k = k + 1

            ' The bar moves one step every 50 records, so w_x = k / 50. At k = 12500, w_x reaches
            ' 250, k is reset to 50 and the bar to 0. From there it wraps around instead of
            ' passing Maximum.
            If k Mod 50 = 0 Then

                w_x = k / 50

                If w_x >= UltraProgressBar1.Maximum Then

                    k = 50

                    w_x = 0

                End If

                UltraProgressBar1.Value = w_x

                UltraProgressBar1.Refresh()

            End If

            ' Only the fields the filters need are read here; the rest of the record is read only
            ' once it passes.
            mVend = ApolloAPI.sx_GetString("C_VEND")
            mPlafond = ApolloAPI.sx_GetDouble("C_PLAFOND")
            mStatus = ApolloAPI.sx_GetString("C_STATUS")
            mType = ApolloAPI.sx_GetString("C_TYPE")

            Dim mRegion As String
            Dim mDpt As String
            mRegion = ApolloAPI.sx_GetString("C_REGION")
            mDpt = ApolloAPI.sx_GetString("C_DPT")
            mGrupo = ApolloAPI.sx_GetString("C_GRUPO")

            mYes = True

            ' Both limits 0 means no plafond filter, and a lower limit with an upper limit of 0
            ' also disables it. Example with 1000 and 5000: 800 is dropped, while 1000 and 5000
            ' are kept, since the bounds are inclusive.
            If sPlafond1.Value = 0 And sPlafond2.Value > 0 Then
                If mPlafond > sPlafond2.Value Then
                    mYes = False
                End If
            ElseIf sPlafond1.Value > 0 And sPlafond2.Value > 0 Then
                If mPlafond < sPlafond1.Value Or mPlafond > sPlafond2.Value Then
                    mYes = False
                End If
            End If

            If mYes = True Then
                ' A blank picker means no filter. Otherwise the field is compared with the leading
                ' characters of the picker text: 4 for seller, 1 for type, 3 for region, 3 for
                ' department and 7 for group.
                If Trim(sVend.EditText) <> "" Then
                    If mVend <> Mid(sVend.EditText, 1, 4) Then
                        mYes = False
                    End If
                End If

            End If

            If mYes = True Then
                If Trim(sType.EditText) <> "" Then
                    If mType <> Mid(sType.EditText, 1, 1) Then
                        mYes = False
                    End If
                End If

            End If

            If mYes = True Then
                If Trim(sRegion.EditText) <> "" Then
                    If mRegion <> Mid(sRegion.EditText, 1, 3) Then
                        mYes = False
                    End If
                End If

            End If

            If mYes = True Then
                If Trim(sDpt.EditText) <> "" Then
                    If mDpt <> Mid(sDpt.EditText, 1, 3) Then
                        mYes = False
                    End If
                End If

            End If

            If mYes = True Then
                ' The group filter compares against the control's Text rather than EditText.
                If Trim(sGrupo.Text) <> "" Then
                    If mGrupo <> Mid(sGrupo.Text, 1, 7) Then
                        mYes = False
                    End If
                End If

            End If

            If mYes = True Then

                ' Status "A" is dropped when Active is unchecked and "X" when Frozen is unchecked;
                ' any other status passes both checks.
                If sActive.Checked = False And mStatus = "A" Then
                    mYes = False
                End If

            End If

            If mYes = True Then

                If sFrozen.Checked = False And mStatus = "X" Then
                    mYes = False
                End If

            End If

            If mYes = True Then

                ApolloAPI.sx_Select(w_area)

                Dim mCode, mName, mClass, myVend, myType As String
                Dim mLocal, mTel As String

                Dim myDays As Integer
                Dim myDesct As Double

                ' Type, region, department and group are read again here with the values already
                ' read for filtering.
                mCode = ApolloAPI.sx_GetString("C_CLIENT")
                mName = ApolloAPI.sx_GetString("C_NAME")
                mType = ApolloAPI.sx_GetString("C_TYPE")
                mClass = ApolloAPI.sx_GetString("C_CLASS")
                mNivel = ApolloAPI.sx_GetString("C_NIVEL")
                mRegion = ApolloAPI.sx_GetString("C_REGION")
                mDpt = ApolloAPI.sx_GetString("C_DPT")
                myDays = ApolloAPI.sx_GetInteger("C_DAYS_PP")
                myDesct = ApolloAPI.sx_GetDouble("C_DESCT_PP")
                mLocal = ApolloAPI.sx_GetString("C_PTL_NM")
                mTel = ApolloAPI.sx_GetString("C_PHONE1")
                mGrupo = ApolloAPI.sx_GetString("C_GRUPO")

                ' AppendBlank adds an empty record to the temp table, and the Put calls below fill
                ' it.
                ApolloAPI.sx_Select(wT_area)

                ApolloAPI.sx_AppendBlank()

                ApolloAPI.sx_PutString("CODIGO", mCode)
                ApolloAPI.sx_PutString("NOME", mName)
                ApolloAPI.sx_PutString("TIPO", mType)
                ' Status, seller and plafond come from the values read for filtering, not from
                ' this second read.
                ApolloAPI.sx_PutString("STATUS", mStatus)
                ApolloAPI.sx_PutString("CLASSE", mClass)
                ApolloAPI.sx_PutString("NIVEL", mNivel)
                ApolloAPI.sx_PutString("REGIAO", mRegion)
                ApolloAPI.sx_PutString("DEPT", mDpt)
                ApolloAPI.sx_PutString("VEND", mVend)
                ApolloAPI.sx_PutInteger("DIAS_PP", myDays)
                ApolloAPI.sx_PutDouble("DESCT_PP", myDesct)
                ApolloAPI.sx_PutString("LOCAL", mLocal)
                ApolloAPI.sx_PutString("TEL", mTel)
                ApolloAPI.sx_PutString("GRUPO", mGrupo)
                ApolloAPI.sx_PutDouble("PLAFOND", mPlafond)


            End If

            ' The source must be selected before Skip; otherwise the skip would move the temp
            ' table's pointer and the loop would not advance.
            ApolloAPI.sx_Select(w_area)

            ApolloAPI.sx_Skip(1)

        End While

        ' This closes both the source and temp tables before the report uses the data.
        ApolloAPI.sx_CloseAll()

        ' The bar is shown as full at the end, even if it wrapped during the loop.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()


    End Function


End Class
