' Builds and prints address labels from a supplier table, filtered by region, class, group and
' active status. On load the form fills the region picker from the region table. Printing first
' rebuilds an empty temporary DBF with a CDX tag on the name field, then copies each matching
' record with a non-blank first address line into it and reports how many matched. It then sets
' the report variables and opens the print dialog. xExtraiDados reads the temp path from the
' w_file field set in btnPrint_Click, so it must run after xCriaTempFile has created the file at
' that same path.
Option Strict Off
Option Explicit On

Imports System.IO

Public Class PCFFOR_Labels
    ''' <summary>
    ''' Temp table path without extension; assigned in btnPrint_Click and used by xExtraiDados.
    ''' Inside xCriaTempFile the ByRef parameter of the same name hides this field.
    ''' </summary>
    Dim w_file As String
    Private Sub PCFFOR_Labels_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DranovikX.XUSE(Dranovik1.fPCFREG, "SHARE")

        sRegion.AllHeaderCaptions = "Cod;Região"
        ' The sx_ calls below act on the region table opened just above, so the count and loop
        ' cover its records.
        Dim RegCount = Apollo.ApolloAPI.sx_RecCount
        sRegion.MaxVisible = RegCount
        Apollo.ApolloAPI.sx_GoTop()
        ' One row is added per record, so i is always the index of the row just added and its
        ' cells are filled from the current record.
        Dim i = 0
        Do While Apollo.ApolloAPI.sx_Eof = 0

            sRegion.AddRow()
            sRegion.ItemText(i, 0) = Apollo.ApolloAPI.sx_GetString("R_CODE")
            sRegion.ItemText(i, 1) = Apollo.ApolloAPI.sx_GetString("R_NAME")
            i += 1
            Apollo.ApolloAPI.sx_Skip(1)
        Loop
        Apollo.ApolloAPI.sx_Close()

        ' Active-only filtering is on by default, so xExtraiDados keeps only status "A" unless the
        ' user clears it.
        sActive.Checked = True

    End Sub
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Starts from an empty table each time by deleting any previous DBF and CDX at this path, then
    ''' defines, creates and indexes it. Returns Nothing because no value is assigned.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim i As Object
        Dim w_fieldCount As Integer
        '---------------------------------------------------------------
        ' CREATES TEMP FILE STRUCTURE FOR BROWSE IN THE FIRST INSTANCIA 
        ' Objective: DBFFox Files
        '---------------------------------------------------------------
        File.Delete(w_file & ".DBF")
        Dim w_temp As String = w_file & ".CDX"
        File.Delete(w_temp)

        ' Must equal the number of sx_CreateField calls below, which is eight.
        w_fieldCount = 8
        i = Apollo.ApolloAPI.sx_CreateNew(w_file & ".DBF", "Tmp", Dranovik1.SDEFOX, w_fieldCount)
        '---------------------------------------------------------------
        ' 1-) Create file struture
        '---------------------------------------------------------------
        Apollo.ApolloAPI.sx_CreateField("CODE", "C", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("NOME", "C", 50, 0)
        Apollo.ApolloAPI.sx_CreateField("ADDR1", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("ADDR2", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("CITY", "C", 30, 0)
        Apollo.ApolloAPI.sx_CreateField("POSTAL", "C", 14, 0)
        Apollo.ApolloAPI.sx_CreateField("PTL_NM", "C", 30, 0)
        Apollo.ApolloAPI.sx_CreateField("COUNTRY", "C", 30, 0)

        '---------------------------------------------------------------
        ' 2-) Create file
        '---------------------------------------------------------------
        Apollo.ApolloAPI.sx_CreateExec()
        ' The table is closed after creation and reopened exclusively so the index tag can be
        ' built on it.
        Apollo.ApolloAPI.sx_Close()

        '---------------------------------------------------------------
        ' 3-) Open File for processing
        '---------------------------------------------------------------
        i = Apollo.ApolloAPI.sx_Use(w_file, "Tmp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)

        ' The tag on NOME makes the label rows come out in name order, whatever order the source
        ' is read in.
        i = Apollo.ApolloAPI.sx_IndexTag(w_temp, "TmpCdx1", "NOME", 0, 0, "")
        Apollo.ApolloAPI.sx_Close()

    End Function

    Function xExtraiDados()
        Dim Tfor As Object
        Dim Ttmp As Object
        Dim QTD As Object
        Dim ok As Object
        '------------------------------------------------
        '- Select Entities  
        '------------------------------------------------
        Tfor = DranovikX.XUSE(Dranovik1.fPCFFOR, "SHARE")

        ' The source is read in PCFFOR1 order. The temp table's own NOME tag sets the final label
        ' order.
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFOR1"))

        '----------------------------------------------------
        'CRIAR O FICHEIRO A PARTIR DO CURSOR
        '----------------------------------------------------
        Ttmp = Apollo.ApolloAPI.sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("TmpCdx1"))
        ' Makes the supplier table current again before looping, because opening the temp table
        ' made that table current.
        Apollo.ApolloAPI.sx_Select(Tfor)
        Apollo.ApolloAPI.sx_GoTop()
        QTD = 0
        ' An empty filter control is skipped. For example, with region "N", class and group blank
        ' and Active checked, only region and status are tested.
        Do While Apollo.ApolloAPI.sx_Eof = 0
            ok = True
            'Region
            If sRegion.EditText <> "" Then
                If sRegion.EditText <> Apollo.ApolloAPI.sx_GetString("F_REGION") Then ok = False
            End If


            'Class Type
            If sClass.Text <> "" Then
                If sClass.Text <> Apollo.ApolloAPI.sx_GetString("F_CLASS") Then ok = False
            End If

            'Group Type.
            If sGrupo.Text <> "" Then
                If sGrupo.Text <> Apollo.ApolloAPI.sx_GetString("F_GRUPO") Then ok = False
            End If

            ' verifica se status

            If sActive.Checked Then
                If Apollo.ApolloAPI.sx_GetString("F_STATUS") <> "A" Then ok = False
            End If
            '========================================
            '= Insere Temp File if test results OK =
            '========================================

            If ok = True Then
                ' QTD counts every record that passes the filters, including ones with a blank
                ' ADDR1 that get no row. The message can therefore show more labels than rows
                ' written.
                QTD = QTD + 1
                zCliCode = Apollo.ApolloAPI.sx_GetString("F_SUPPLIER")
                zCliName = Apollo.ApolloAPI.sx_GetString("F_NAME")
                Dim zaddr1 = Apollo.ApolloAPI.sx_GetString("F_ADDR_1")
                Dim zaddr2 = Apollo.ApolloAPI.sx_GetString("F_ADDR_2")
                Dim zcity = Apollo.ApolloAPI.sx_GetString("F_CITY")
                Dim zpostal = Apollo.ApolloAPI.sx_GetString("F_POSTAL")
                Dim zptlnm = Apollo.ApolloAPI.sx_GetString("F_PTL_NM")
                Dim zcountry = Apollo.ApolloAPI.sx_GetString("F_COUNTRY")

                ' Only records whose first address line is not blank after trimming are copied.
                If Len(Trim(zaddr1)) > 0 Then
                    Apollo.ApolloAPI.sx_Select(Ttmp)
                    Apollo.ApolloAPI.sx_AppendBlank()
                    Apollo.ApolloAPI.sx_PutString("CODE", zCliCode)
                    Apollo.ApolloAPI.sx_PutString("NOME", zCliName)
                    Apollo.ApolloAPI.sx_PutString("ADDR1", zaddr1)
                    Apollo.ApolloAPI.sx_PutString("ADDR2", zaddr2)
                    Apollo.ApolloAPI.sx_PutString("CITY", zcity)
                    Apollo.ApolloAPI.sx_PutString("POSTAL", zpostal)
                    Apollo.ApolloAPI.sx_PutString("PTL_NM", zptlnm)
                    Apollo.ApolloAPI.sx_PutString("COUNTRY", zcountry)
                End If
                ' Switch back to the supplier table so the Skip below advances it and not the temp
                ' table.
                Apollo.ApolloAPI.sx_Select(Tfor)
            End If
            '-----------------------------------------------------
            ' Move Pointer and increment Rec_No 
            '-----------------------------------------------------
            Apollo.ApolloAPI.sx_Skip(1)

        Loop

        ' Closes every work area, including the temp table, after the scan.
        Apollo.ApolloAPI.sx_CloseAll()
        MsgBox(CStr(QTD) & " etiquetas", vbInformation)
        Return Nothing
    End Function

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Cursor = Cursors.WaitCursor

        '-------------------------------------------------------------------------------
        ' declare variables and creates temp files
        '-------------------------------------------------------------------------------

        w_file = Dranovik1.mTempFolder & "T0000LBL"
        ' Order matters: the table must exist with its TmpCdx1 tag before xExtraiDados opens it
        ' and sets that order.
        xCriaTempFile(w_file)
        xExtraiDados()
        Cursor = Cursors.Default


        '----------------------------------------------------------------------------------
        'Enter Printing Options
        ' Print Settings
        ' Contains df report variables
        '-----------------------------------------------
        mReport = Dranovik1.mPath8 & "CR_NORVALIA_Labels.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = False
        mSelectedSort = ""
        mRepName = "Etiquetas de Endereço"

        Cursor = Cursors.Default
        ' This check runs only after the temp file is built. If the report file is missing, the
        ' method exits and the form stays open.
        If Not File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If


        ' Setting Print Screen Options
        ' -----------------------------------------------
        Dim acsRep As New CRPrint()
        ' The dialog is modal, so this form is disposed only after the print dialog closes.
        acsRep.ShowDialog()
        acsRep.Dispose()
        '-----------------------------------------------------------------------------------------------
        ' printing 
        '-----------------------------------------------------------------------------------------------

        'Dispose
        Me.Dispose()

    End Sub

End Class
