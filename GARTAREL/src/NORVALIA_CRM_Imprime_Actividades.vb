' A Windows form for printing a list of marketing activities. On load it fills the client, seller
' and activity-type pickers and sets default date ranges; sMapType can overwrite the filters with
' preset reports. On print, btnPrint_Click first calls xCriaTempFile to rebuild an empty temp DBF
' at the path held in w_file. It then calls xExtraiDados, which copies every matching activity
' record into that file, filling in client phone and email. Finally it sets the shared report
' variables and opens a CRPrint preview, so the two functions must run in that order.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Imports System.IO
Imports Apollo


Public Class NORVALIA_CRM_Imprime_Actividades

    ''' <summary>
    ''' Base path of the temp table, without extension. btnPrint_Click sets it; xCriaTempFile adds
    ''' ".DBF"/".CDX" to it and xExtraiDados opens it.
    ''' </summary>
    Dim w_file As String

    ''' <summary>
    ''' Each lookup table is opened, read from the top to end of file into its control, and closed
    ''' before the next one is opened, so only one area is open at a time.
    ''' </summary>
    Private Sub NORVALIA_CRM_Imprime_Actividades_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' *******************************
        ' Executes when form is loaded ***
        ' *******************************

        Dim w_recs As Object
        Dim w_count As Object


        ' *********************************************
        ' Load sClient combo with all CLIENT records ***
        ' *********************************************
        sClient.Items.Clear()
        ' Each item joins C_CLIENT and C_NAME with no separator. The client filter in xExtraiDados
        ' compares the first 8 characters of the chosen text with K_CLIENT, so it relies on the
        ' code filling those 8 characters.
        XUSE(fNORVALIA, "SHARE")
        ' The order has to be set while NORVALIA is the current area, because XUSE has just selected
        ' it.
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA1"))
        ' GoTop comes after SetOrder, so the list follows the NORVALIA1 order.
        ApolloAPI.sx_GoTop()

        Do Until ApolloAPI.sx_Eof()
            sClient.Items.Add(ApolloAPI.sx_GetString("C_CLIENT") & ApolloAPI.sx_GetString("C_NAME"))
            ApolloAPI.sx_Skip(1)
        Loop
        ' The client table is closed before the seller table is opened.
        ApolloAPI.sx_Close()
        sClient.MaxDropDownItems = 50
        sClient.DropDownListWidth = 400

        ' *********************************************
        ' Load sVend combo with all VEND records ***
        ' *********************************************
        XUSE(fPCFVEN, "SHARE")
        ' Two columns: column 0 holds the seller code and column 1 the name. The vendor filter
        ' later reads the start of the edit text.
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        w_recs = ApolloAPI.sx_RecCount()
        ' The visible row count is set to the table's record count.
        sVend.MaxVisible = w_recs
        ApolloAPI.sx_GoTop()
        w_count = 0
        ' w_count is the row index that AddRow has just created, so the cells of row n are filled
        ' while the table is on its n-th record. No order is set here.
        Do While ApolloAPI.sx_Eof() = 0
            sVend.AddRow()
            sVend.set_ItemText(w_count, 0, ApolloAPI.sx_GetString("A_CODE"))
            sVend.set_ItemText(w_count, 1, ApolloAPI.sx_GetString("A_NAME"))
            w_count += 1
            ApolloAPI.sx_Skip(1)
        Loop

        ApolloAPI.sx_Close()

        ' *********************************
        ' Load sTypeAct= PCFTAB info    ***
        ' *********************************
        XUSE(fPCFTAB, "SHARE")
        ' Seek on PCFTAB1 puts the pointer at the first entry of table "K". The loop reads only
        ' the run of consecutive "K" records and stops at the first record of another table or at
        ' end of file.
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFTAB1"))
        w_recs = 8
        ApolloAPI.sx_GoTop()
        ApolloAPI.sx_Seek("K")
        w_count = 0
        ' Clearing first means a repeated load does not duplicate the activity types.
        sTypeAct.Clear()
        Do While ApolloAPI.sx_GetString("T_TABELA") = "K" And ApolloAPI.sx_Eof() = 0
            sTypeAct.AddRow()
            sTypeAct.set_ItemText(w_count, 0, ApolloAPI.sx_GetString("T_CODE"))
            sTypeAct.set_ItemText(w_count, 1, ApolloAPI.sx_GetString("T_DESCR"))
            w_count += 1
            ApolloAPI.sx_Skip(1)
        Loop
        ApolloAPI.sx_Close()

        ' *********************************************
        ' Default date fields                       ***
        ' *********************************************
        sFrom.Text = DateSerial(Today.Year, Today.Month, 1)
        sTo.Text = CStr(Today)
        sFromFollow.Text = DateSerial(Today.Year, Today.Month, 1)
        sToFollow.Text = DateAdd(DateInterval.Month, 1, Today)

        ' This default title becomes the start of mRepName when printing, unless a preset in
        ' sMapType replaces it.
        sMapName.Text = "Lista de ActividadeS"

        ' ************************************************
        ' Display Info message ***************************
        ' ************************************************
        mMsg = "Este mapa imprime uma lista de Actividades de Marketing (contactos, telefonemas, emails, etc.)" + _
                " que foram registadas no sistema." + vbCrLf + vbCrLf
        mMsg = mMsg & "O operador pode seleccionar apenas um cliente (todos os clientes se não seleccionar nenhum), actividades entre duas datas," & _
                " actividades de um determinado tipo e actividades numa determinada situação." + vbCrLf + vbCrLf
        mMsg = mMsg & "O sistema permite seleccionar alguns mapas standard mas o operador é livre de " & _
                     "escolher o critério de seleccção que pretende."
        ' The label shows the operator a Portuguese explanation of what the report selects.
        Label4.Text = mMsg

        ' *****************************************************
        ' Activates all situations for selection           ****
        ' *****************************************************
        sA.Checked = True
        sB.Checked = True
        sC.Checked = True
        sD.Checked = True
        sX.Checked = True

    End Sub

    ''' <summary>
    ''' Disposing the form closes it without building anything.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' *******************************
        ' Ends the application        ***
        ' *******************************
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The steps depend on their order: build the temp file, fill it, set the report variables,
    ''' check that the report exists, then preview.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        '******************************************//TRANSFORMADO 2/08/21//
        '******************************************/
        Me.Cursor = Cursors.WaitCursor

        '************************
        'Cria TEMP File
        '************************
        w_file = mTempFolder & "T0000ACT"
        ' This must run before xExtraiDados, which opens this file exclusively.
        xCriaTempFile(w_file)

        '************************
        'Extrai os Dados da INTF
        '************************
        xExtraiDados()


        '********************************
        'Preenche Variaveis para Crystal
        '********************************
        mReport = mPath8 & "CR_PCFACT.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = "NUMERO"

        ' ************************************************
        ' Build report filter string Function       ***
        ' ************************************************
        mFunction = ""
        ' The title is the map name plus the activity date range, e.g. "Lista de ActividadeS entre
        ' 01/03 e 15/03".
        mRepName = Trim(sMapName.Text) _
                    & " entre " & CStr(sFrom.Text) & " e " & CStr(sTo.Text)


        ' The cursor is restored before the existence check, so a missing-report message does not
        ' appear under a wait cursor.
        Me.Cursor = Cursors.Default
        '***********************
        'Valida Existencia Mapa
        '***********************
        If Not File.Exists(mReport) Then MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical) : Exit Sub


        ' The preview is modal; this form is disposed only after the preview closes.
        Dim w_preview As CRPrint = New CRPrint
        w_preview.ShowDialog()
        w_preview.Dispose()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Removes any previous DBF and CDX at the path and creates an empty FoxPro-type table with 19
    ''' character and date columns. The table is closed again, so xExtraiDados can reopen it
    ''' exclusively. File.Delete does not raise an error when the file is already absent.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)

        '***********************
        'Vars
        '***********************
        Dim w_areas As Integer
        Dim w_alias As Object

        '***********************
        'Delete temp file
        '***********************
        File.Delete(w_file & ".DBF")
        File.Delete(w_file & ".CDX")

        '***********************
        'Create Temp
        '***********************
        w_areas = 19
        w_alias = ApolloAPI.sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_areas)

        '***********************
        'Create Fields
        '***********************
        ApolloAPI.sx_CreateField("CLIENTE", "C", 8, 0)
        ApolloAPI.sx_CreateField("TIPO_ACT", "C", 3, 0)
        ApolloAPI.sx_CreateField("NUMERO", "C", 8, 0)
        ApolloAPI.sx_CreateField("DATA", "D", 8, 0)
        ApolloAPI.sx_CreateField("INICIO", "C", 5, 0)
        ApolloAPI.sx_CreateField("FIM", "C", 5, 0)
        ApolloAPI.sx_CreateField("NOME", "C", 40, 0)   'Titulo breve
        ApolloAPI.sx_CreateField("ENTRY_DT", "D", 8, 0)   'Registo
        ApolloAPI.sx_CreateField("VEND", "C", 4, 0)
        ApolloAPI.sx_CreateField("CONTACT", "C", 40, 0)
        ApolloAPI.sx_CreateField("TELEFONE", "C", 20, 0)
        ApolloAPI.sx_CreateField("EMAIL", "C", 50, 0)
        ApolloAPI.sx_CreateField("ASSUNTO", "C", 254, 0)
        ApolloAPI.sx_CreateField("FOLLOW", "D", 8, 0)
        ApolloAPI.sx_CreateField("STATUS", "C", 8, 0)
        ApolloAPI.sx_CreateField("STAT_DT", "D", 8, 0)
        ApolloAPI.sx_CreateField("CAMPANHA", "C", 8, 0)
        ApolloAPI.sx_CreateField("CAMP_NM", "C", 40, 0)
        ApolloAPI.sx_CreateField("OPER", "C", 4, 0)


        ' The field definitions are written to disk only by CreateExec; closing the table releases
        ' it.
        ApolloAPI.sx_CreateExec()
        ApolloAPI.sx_Close()


    End Function
    ''' <summary>
    ''' Scans every record of the activity table in PCFMKT1 order and tests it against all the
    ''' form's filters. For each record that passes, it looks up the client in NORVALIA and appends
    ''' one row to the temp table. Three work areas are open at once, and sx_Select switches between
    ''' them by the handles kept here.
    ''' </summary>
    Public Function xExtraiDados()

        '***********************
        'Vars
        '***********************
        Dim w_date_From As Object
        Dim w_date_To As Object
        Dim w_area_std As Object
        Dim w_area_norvalia As Object
        Dim w_area_temp As Object
        Dim w_count As Object
        Dim w_prog As Object

        Dim w_K_TYPE_ACT As Object
        Dim w_K_NUMBER As Object
        Dim w_K_DATE As Object
        Dim w_K_INICIO As Object
        Dim w_K_FIM As Object
        Dim w_NAME As Object
        Dim w_CONTACT As Object
        Dim w_PHONE As Object
        Dim w_EMAIL As Object
        Dim w_ASSUNTO As Object
        Dim w_FLUP_IND As Object
        Dim w_FOLLOW As Object
        Dim w_K_CAMPANHA As Object
        Dim w_CAMP_NM As Object
        Dim w_K_OPER As Object

        Dim w_REC_OK As Object

        '***********************
        'Assign vars
        '***********************
        w_date_From = Format(sFrom.Text, "yyyyMMdd")
        w_date_To = Format(sTo.Text, "yyyyMMdd")

        '***********************
        'Executa funcao
        '***********************
        w_area_std = XUSE(fPCFMKT, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFMKT1"))
        w_area_norvalia = XUSE(fNORVALIA, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA1"))

        '***********************
        'Abre o temp file ativo
        '***********************
        w_area_temp = ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("TmpCdx1"))

        '***********************
        'Selecciona a tabela standard
        '***********************
        ApolloAPI.sx_Select((w_area_std))
        ApolloAPI.sx_GoTop()
        w_count = 0

        ' The bar moves one step per 50 records, up to 250 steps. At 12,500 records w_prog reaches
        ' 250, so w_count is reset to 50 and the bar restarts at 0. The next step, at count 100,
        ' shows 2.
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250

        Do While ApolloAPI.sx_Eof() = 0

            w_count = w_count + 1
            If w_count Mod 50 = 0 Then
                w_prog = CInt(w_count / 50)
                If w_prog >= UltraProgressBar1.Maximum Then
                    w_count = 50
                    w_prog = 0
                End If
                UltraProgressBar1.Value = w_prog
                UltraProgressBar1.Refresh()
            End If

            mCliCode = ApolloAPI.sx_GetString("K_CLIENT")
            w_K_TYPE_ACT = ApolloAPI.sx_GetString("K_TYPE_ACT")
            w_K_NUMBER = ApolloAPI.sx_GetString("K_NUMBER")
            ' A blank activity date (leading space) becomes 1/1/1900. Such records then pass the
            ' date filter only when sFrom starts in 1900, as presets 0–2 set it.
            If Mid(ApolloAPI.sx_GetString("K_DATE"), 1, 1) = Space(1) Then
                w_K_DATE = #1/1/1900#
            Else
                w_K_DATE = xx_GetDateString("K_DATE")
            End If
            w_K_INICIO = ApolloAPI.sx_GetString("K_INICIO")
            w_K_FIM = ApolloAPI.sx_GetString("K_FIM")
            w_NAME = ApolloAPI.sx_GetString("K_NAME")
            mVend = ApolloAPI.sx_GetString("K_VEND")
            w_CONTACT = ApolloAPI.sx_GetString("K_CONTACT")
            w_PHONE = ApolloAPI.sx_GetString("K_PHONE")
            w_EMAIL = ApolloAPI.sx_GetString("K_EMAIL")
            w_ASSUNTO = ApolloAPI.sx_GetString("K_ASSUNTO")
            w_FLUP_IND = ApolloAPI.sx_GetString("K_FLUP_IND")
            ' The follow-up date is always read, but it is tested below only when K_FOLLOW is not
            ' blank.
            w_FOLLOW = xx_GetDateString("K_FOLLOW")
            mStatus = ApolloAPI.sx_GetString("K_STATUS")
            w_K_CAMPANHA = ApolloAPI.sx_GetString("K_CAMPANHA")
            w_CAMP_NM = ApolloAPI.sx_GetString("K_CAMP_NM")
            w_K_OPER = ApolloAPI.sx_GetString("K_OPER")

            w_REC_OK = True

            '***********************
            'Valida se o registo é valido
            '***********************
            If Len(Trim(sClient.Text)) > 0 Then
                If Mid(sClient.Text, 1, 8) <> mCliCode Then w_REC_OK = False
            End If
            If Len(Trim(sTypeAct.EditText)) > 0 Then
                If Mid(sTypeAct.EditText, 1, 3) <> w_K_TYPE_ACT Then w_REC_OK = False
            End If
            If Len(Trim(sVend.EditText)) > 0 Then
                If Mid(sVend.EditText, 1, 3) <> mVend Then w_REC_OK = False
            End If
            If Len(Trim(sCampanha.EditText)) > 0 Then
                If Mid(sCampanha.EditText, 1, 8) <> w_K_CAMPANHA Then w_REC_OK = False
            End If
            ' An unchecked box excludes that status letter. Records with any status other than A,
            ' B, C, D or X are never excluded by these boxes.
            If sA.Checked = False Then
                If mStatus = "A" Then w_REC_OK = False
            End If
            If sB.Checked = False Then
                If mStatus = "B" Then w_REC_OK = False
            End If
            If sC.Checked = False Then
                If mStatus = "C" Then w_REC_OK = False
            End If
            If sD.Checked = False Then
                If mStatus = "D" Then w_REC_OK = False
            End If
            If sX.Checked = False Then
                If mStatus = "X" Then w_REC_OK = False
            End If


            ' Both bounds are inclusive: an activity dated exactly on sTo still passes.
            If w_K_DATE < sFrom.Text Or w_K_DATE > sTo.Text Then
                w_REC_OK = False
            End If
            ' An activity with a blank follow-up date passes the follow-up range whatever it is
            ' set to.
            If Mid(ApolloAPI.sx_GetString("K_FOLLOW"), 1, 1) <> Space(1) Then
                If w_FOLLOW < sFromFollow.Text Or w_FOLLOW > sToFollow.Text Then w_REC_OK = False
            End If


            If w_REC_OK = True Then

                ' A record counts as found when the seek leaves the pointer short of end of file.
                ' The client's C_PHONE1 then replaces the activity's phone, and the lower-cased
                ' C_PHONE3 replaces its email. When the client is not found, the activity's own
                ' phone and email are kept.
                ApolloAPI.sx_Select((w_area_norvalia))
                ApolloAPI.sx_Seek(mCliCode)
                If ApolloAPI.sx_Eof() = 0 Then
                    mCliName = ApolloAPI.sx_GetString("C_NAME")
                    ApolloAPI.sx_GetString("C_SIN")
                    ApolloAPI.sx_GetString("C_ADDR_1")
                    ApolloAPI.sx_GetString("C_ADDR_2")
                    ApolloAPI.sx_GetString("C_CITY")
                    ApolloAPI.sx_GetString("C_POSTAL")
                    ApolloAPI.sx_GetString("C_PTL_NM")
                    ApolloAPI.sx_GetString("C_COUNTRY")
                    w_PHONE = ApolloAPI.sx_GetString("C_PHONE1")
                    ApolloAPI.sx_GetString("C_PHONE2")
                    w_EMAIL = ApolloAPI.sx_GetString("C_PHONE3").ToLower
                    ApolloAPI.sx_GetString("C_PHONE4")
                Else
                    mCliName = ""
                End If

                ''******************************
                ''Efectua o REPLACE na tabela temporaria
                ''******************************
                ApolloAPI.sx_Select((w_area_std))
                mNotesText = ""
                xGetNotes("K", w_K_NUMBER)

                '***********************
                'Faz insert registo no temp file
                '***********************
                ApolloAPI.sx_Select((w_area_temp))
                ApolloAPI.sx_AppendBlank()
                ApolloAPI.sx_PutString("CLIENTE", mCliCode)
                ApolloAPI.sx_PutString("TIPO_ACT", w_K_TYPE_ACT)
                ApolloAPI.sx_PutString("NUMERO", w_K_NUMBER)
                ApolloAPI.sx_PutDateString("DATA", w_K_DATE)
                ApolloAPI.sx_PutString("INICIO", w_K_INICIO)
                ApolloAPI.sx_PutString("FIM", w_K_FIM)
                ApolloAPI.sx_PutString("NOME", w_NAME)
                ApolloAPI.sx_PutString("VEND", mVend)
                ApolloAPI.sx_PutString("CONTACT", w_CONTACT)
                ApolloAPI.sx_PutString("TELEFONE", w_PHONE)
                ApolloAPI.sx_PutString("EMAIL", w_EMAIL)
                ApolloAPI.sx_PutString("ASSUNTO", w_ASSUNTO)
                ApolloAPI.sx_PutDateString("FOLLOW", w_FOLLOW)
                ApolloAPI.sx_PutString("STATUS", mStatus)
                ApolloAPI.sx_PutString("CAMPANHA", w_K_CAMPANHA)
                ApolloAPI.sx_PutString("CAMP_NM", w_CAMP_NM)
                ApolloAPI.sx_PutString("OPER", w_K_OPER)

            End If

            '****************************
            ' Next record in std table
            '****************************
            ApolloAPI.sx_Select((w_area_std))
            ApolloAPI.sx_Skip(1)
        Loop

        ' CloseAll releases all three areas, including the exclusive lock on the temp table,
        ' before the report is opened.
        ApolloAPI.sx_CloseAll()

        ' The bar is shown as full even if it had wrapped around during the scan.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

    End Function

    ''' <summary>
    ''' Each preset overwrites the dates, the status boxes and the map name. A selection with any
    ''' other index changes nothing. Presets 0–2 list pending work (status B only, by follow-up
    ''' date), and presets 3–4 list work done (by activity date).
    ''' </summary>
    Private Sub sMapType_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMapType.ValueChanged


        Dim w_DOW As Integer
        Dim w_date As Date

        If sMapType.CheckedIndex = 0 Then
            '*******************
            'Acções Pendentes Hoje
            '*******************
            sFrom.Text = DateSerial(1900, 1, 1)
            ' Any activity date up to today qualifies; only the follow-up date pins the list to
            ' today.
            sTo.Text = Today
            sFromFollow.Text = Today
            sToFollow.Text = Today
            sA.Checked = False
            sB.Checked = True
            sC.Checked = False
            sD.Checked = False
            sX.Checked = False
            '*******************
            'Map Name
            '*******************
            sMapName.Text = sMapType.Items(0).DisplayText
        ElseIf sMapType.CheckedIndex = 1 Then
            '*******************
            'Actividades Pendentes esta semana
            '*******************
            sFrom.Text = DateSerial(1900, 1, 1)
            sTo.Text = CDate(Today)
            ' With Monday as the first day, DatePart gives 1 for Monday through 7 for Sunday, so
            ' the offset steps back to Monday. On a Thursday, 1 − 4 = −3 gives Monday, and +6
            ' gives Sunday.
            w_DOW = 1 - DatePart(DateInterval.Weekday, Now, FirstDayOfWeek.Monday, FirstWeekOfYear.Jan1)
            w_date = DateAdd(DateInterval.Day, w_DOW, Now)
            sFromFollow.Text = w_date
            sToFollow.Text = DateAdd(DateInterval.Day, 6, w_date)
            sA.Checked = False
            sB.Checked = True
            sC.Checked = False
            sD.Checked = False
            sX.Checked = False
            '*******************
            'Map Name
            '*******************
            sMapName.Text = sMapType.Items(1).DisplayText
        ElseIf sMapType.CheckedIndex = 2 Then
            '*******************
            'Actividades Pendentes Proxima semana
            '*******************
            sFrom.Text = DateSerial(1900, 1, 1)
            sTo.Text = CDate(Today)
            w_DOW = 1 - DatePart(DateInterval.Weekday, Now, FirstDayOfWeek.Monday, FirstWeekOfYear.Jan1)
            w_date = DateAdd(DateInterval.Day, w_DOW, Now)
            ' Next week starts 7 days after this Monday and ends 13 days after it, on the
            ' following Sunday.
            sFromFollow.Text = DateAdd(DateInterval.Day, 7, w_date)
            sToFollow.Text = DateAdd(DateInterval.Day, 13, w_date)
            sA.Checked = False
            sB.Checked = True
            sC.Checked = False
            sD.Checked = False
            sX.Checked = False
            '*******************
            'Map Name
            '*******************
            sMapName.Text = sMapType.Items(2).DisplayText

        ElseIf sMapType.CheckedIndex = 3 Then
            '*******************
            'Acções Efectuadas Hoje
            '*******************
            sFrom.Text = Today
            ' Done today: the activity date is exactly today, the follow-up range is wide open,
            ' and every status except A qualifies.
            sTo.Text = Today
            sFromFollow.Text = DateSerial(1900, 1, 1)
            sToFollow.Text = DateSerial(2099, 12, 31)
            sA.Checked = False
            sB.Checked = True
            sC.Checked = True
            sD.Checked = True
            sX.Checked = True
            '*******************
            'Map Name
            '*******************
            sMapName.Text = sMapType.Items(3).DisplayText

        ElseIf sMapType.CheckedIndex = 4 Then
            '*******************
            'Acções efectuadas esta semana
            '*******************
            w_date = DateAdd(DateInterval.Day, 1 - DatePart(DateInterval.Weekday, Now, FirstDayOfWeek.Monday, FirstWeekOfYear.Jan1), Now)
            sFrom.Text = w_date
            sTo.Text = DateAdd(DateInterval.Day, 6, w_date)
            sFromFollow.Text = DateSerial(1900, 1, 1)
            sToFollow.Text = DateSerial(2099, 12, 31)
            sA.Checked = False
            sB.Checked = True
            sC.Checked = True
            sD.Checked = True
            sX.Checked = True
            '*******************
            'Map Name
            '*******************
            sMapName.Text = sMapType.Items(4).DisplayText

        End If

    End Sub

End Class
