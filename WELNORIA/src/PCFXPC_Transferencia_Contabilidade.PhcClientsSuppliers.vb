' Copies customer and supplier records into separate xBase transfer tables, and builds the empty
' tables those copies, or a sales table, are written to. A create function deletes any old .DBF
' and .CDX at the given base path, defines a fixed field list with filler columns between the data
' fields, then reopens the table to add a KEY1 index tag. A copy function opens the shared source
' table in its first tag order, opens that same base path exclusively, and appends one output row
' per source row, switching the current work area back and forth. The create step must therefore
' run first with the same path, and the copy loop handles progress, cancellation through lCancel
' and grid repainting.
Imports Apollo.ApolloAPI
Imports C1.Win.C1FlexGrid
Imports System.IO
Imports Infragistics.Win.UltraWinProgressBar


Partial Public Class PCFXPC_Transferencia_Contabilidade
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True once every source row is copied; on cancellation it exits before that
    ''' assignment, so the caller gets Nothing. w_file must be the base path of a table already
    ''' holding the T_ fields, such as one built by xCriaTempFilePHC_Clientes.
    ''' </summary>
    Function xPHCClientes(ByRef w_file As String)
        '```````````````````````````````````````````````````````````````````````````````````````````````````````
        ' Envia dados Clientes para Ficheiro PHC
        '```````````````````````````````````````````````````````````````````````````````````````````````````````
        With Me.Grid2
            ' Keeps only the first row of Grid2 and stops repainting during the copy; both exit
            ' paths below turn Redraw back on.
            .Rows.Count = 1
            .AllowEditing = False
            .SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
            .FocusRect = FocusRectEnum.None
            .HighLight = HighLightEnum.Never
            .ShowCursor = False
            .Redraw = False
        End With

        Me.lExtract.Visible = True
        Me.UltraProgressBar1.Visible = True
        ' Repaints the label at once so it shows before the loop keeps the form busy.
        lExtract.Refresh()

        Dim xNORVALIA As Object
        Dim xNORVALIA_Clientes As Object
        Dim xRecCount As Object

        ' The tag is chosen right after opening, so it applies to the customer area, and the copy
        ' runs in NORVALIA1 order.
        xNORVALIA = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' Counted on the source area just opened and used only to size the progress bar.
        xRecCount = sx_RecCount()

        xNORVALIA_Clientes = sx_Use(w_file, "TempT", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)

        ' The output table opened just above is now the current area, so the source is selected
        ' again before moving to its first row.
        sx_Select((xNORVALIA))

        'Loop
        Dim xCont As Object = 0
        Me.UltraProgressBar1.Visible = True
        Me.UltraProgressBar1.Minimum = 0
        ' With 1230 source rows this is 24.6, stored as the whole number 25; since Value is only
        ' ever set to a count of whole fifties, it stays within Maximum as long as the loop visits
        ' no more rows than xRecCount.
        Me.UltraProgressBar1.Maximum = xRecCount / 50    'Incrementar Todos os 50 Registos

        sx_GoTop()
        While sx_Eof() = 0

            ' Lets pending window messages run, so a handler that sets lCancel can act while the
            ' copy is in progress.
            System.Windows.Forms.Application.DoEvents()
            ' CANCELAR TRANSFERENCIA
            If Me.lCancel = True Then
                ' Closes both source and output; rows committed on earlier passes stay in the
                ' output file, as nothing here removes them.
                sx_CloseAll()
                Me.Grid2.Redraw = True
                Me.UltraProgressBar1.Visible = False
                Me.lExtract.Visible = False
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            'ProgressBar
            xCont = xCont + 1
            ' Updates the bar once per 50 rows, e.g. at row 1200 Value becomes 24.
            If (xCont Mod 50) = 0 Then
                Me.UltraProgressBar1.Value = xCont / 50
                Me.UltraProgressBar1.Refresh()
            End If

            ' mCliCode and mCliName are class members, so they keep the last copied customer after
            ' the loop. Every field is read before switching areas because the getters read the
            ' current area.
            mCliCode = sx_GetString("C_CLIENT")
            mCliName = sx_GetString("C_NAME")
            Dim mCliCont As Object = sx_GetString("C_CONTAB")
            Dim mCliSin As Object = sx_GetString("C_SIN")
            Dim mCliAddr1 As Object = sx_GetString("C_ADDR_1")
            Dim mCliAddr2 As Object = sx_GetString("C_ADDR_2")
            Dim mCliCity As Object = sx_GetString("C_CITY")
            Dim mCliPostal As Object = sx_GetString("C_POSTAL")
            Dim mCliPtlNm As Object = sx_GetString("C_PTL_NM")
            Dim mCliCountry As Object = sx_GetString("C_COUNTRY")

            sx_Select((xNORVALIA_Clientes))
            sx_AppendBlank()
            sx_PutString("T_CLIENT", mCliCode)
            sx_PutString("T_CONTRIB", mCliSin)
            sx_PutString("T_NOME", mCliName)
            ' The two trimmed address lines are joined with no separator, e.g. "Rua A" and "Lote
            ' 3" give "Rua ALote 3".
            sx_PutString("T_ADDR1", Trim(mCliAddr1) + Trim(mCliAddr2))
            sx_PutString("T_CITY", mCliCity)
            ' Postal code and locality become one value, e.g. "1000-001" and "Lisboa " give
            ' "1000-001 Lisboa".
            sx_PutString("T_POSTAL", Trim(mCliPostal) + " " + Trim(mCliPtlNm))
            sx_PutString("T_COUNTRY", mCliCountry)
            sx_Commit()

            ' Back to the source before skipping, so the skip advances the source rather than the
            ' output table.
            sx_Select(xNORVALIA)
            sx_Skip(1)
        End While

        sx_CloseAll()

        Me.Grid2.Redraw = True

        ' The loop sets Value only at multiples of 50, so with 1230 rows it stops at 24 and this
        ' fills the bar to 25.
        Me.UltraProgressBar1.Value = Me.UltraProgressBar1.Maximum
        Me.UltraProgressBar1.Refresh()
        Me.UltraProgressBar1.Visible = False

        Me.lExtract.Visible = False

        xPHCClientes = True

    End Function



    ''' <summary>
    ''' Same procedure as xPHCClientes, reading the supplier table opened through fPCFFOR in PCFFOR1
    ''' order, with the same return values and the same need for an existing T_ table.
    ''' </summary>
    Function xPHCFornecedores(ByRef w_file As String)
        '```````````````````````````````````````````````````````````````````````````````````````````````````````
        ' Envia dados Fornecedores para Ficheiro PHC
        '```````````````````````````````````````````````````````````````````````````````````````````````````````
        With Me.Grid2
            .Rows.Count = 1
            .AllowEditing = False
            .SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
            .FocusRect = FocusRectEnum.None
            .HighLight = HighLightEnum.Never
            .ShowCursor = False
            .Redraw = False
        End With

        Me.lExtract.Visible = True
        Me.UltraProgressBar1.Visible = True
        lExtract.Refresh()

        Dim xPCFFOR As Object
        Dim xPCFFOR_Fornecedores As Object
        Dim xRecCount As Object

        xPCFFOR = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        xRecCount = sx_RecCount()

        ' Uses the same TempT alias and output field names as the customer copy, so one table
        ' layout serves both.
        xPCFFOR_Fornecedores = sx_Use(w_file, "TempT", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)

        sx_Select((xPCFFOR))

        'Loop
        Dim xCont As Object = 0
        Me.UltraProgressBar1.Visible = True
        Me.UltraProgressBar1.Minimum = 0
        Me.UltraProgressBar1.Maximum = xRecCount / 50    'Incrementar Todos os 50 Registos

        sx_GoTop()
        While sx_Eof() = 0

            System.Windows.Forms.Application.DoEvents()
            ' CANCELAR TRANSFERENCIA
            If Me.lCancel = True Then
                sx_CloseAll()
                Me.Grid2.Redraw = True
                Me.UltraProgressBar1.Visible = False
                Me.lExtract.Visible = False
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            'ProgressBar
            xCont = xCont + 1
            If (xCont Mod 50) = 0 Then
                Me.UltraProgressBar1.Value = xCont / 50
                Me.UltraProgressBar1.Refresh()
            End If

            mForCode = sx_GetString("F_SUPPLIER")
            mForName = sx_GetString("F_NAME")
            Dim mForCont As Object = sx_GetString("F_CONTAB")
            Dim mForSin As Object = sx_GetString("F_SIN")
            Dim mForAddr1 As Object = sx_GetString("F_ADDR_1")
            Dim mForAddr2 As Object = sx_GetString("F_ADDR_2")
            Dim mForCity As Object = sx_GetString("F_CITY")
            Dim mForPostal As Object = sx_GetString("F_POSTAL")
            Dim mForPtlNm As Object = sx_GetString("F_PTL_NM")
            Dim mForCountry As Object = sx_GetString("F_COUNTRY")

            sx_Select((xPCFFOR_Fornecedores))
            sx_AppendBlank()
            ' The supplier code goes into T_CLIENT, as the output layout has no separate supplier
            ' field.
            sx_PutString("T_CLIENT", mForCode)
            sx_PutString("T_CONTRIB", mForSin)
            sx_PutString("T_NOME", mForName)
            sx_PutString("T_ADDR1", Trim(mForAddr1) + Trim(mForAddr2))
            sx_PutString("T_CITY", mForCity)
            sx_PutString("T_POSTAL", Trim(mForPostal) + " " + Trim(mForPtlNm))
            sx_PutString("T_COUNTRY", mForCountry)
            sx_Commit()

            sx_Select(xPCFFOR)
            sx_Skip(1)
        End While

        sx_CloseAll()

        Me.Grid2.Redraw = True

        Me.UltraProgressBar1.Value = Me.UltraProgressBar1.Maximum
        Me.UltraProgressBar1.Refresh()
        Me.UltraProgressBar1.Visible = False

        Me.lExtract.Visible = False

        xPHCFornecedores = True

    End Function

    ''' <summary>
    ''' Builds an empty output table at w_file plus .DBF, with a KEY1 tag on T_CLIENT in the
    ''' matching .CDX. No return value is assigned, so callers receive Nothing.
    ''' </summary>
    Function xCriaTempFilePHC_Clientes(ByRef w_file As String)

        Dim w_file_Temp As String

        ' File.Delete does nothing when a file is absent, but throws if the file is still open.
        File.Delete(w_file & ".DBF")
        w_file_Temp = w_file & ".CDX"
        File.Delete(w_file_Temp)

        Dim hFile As Object
        ' Equals the number of sx_CreateField calls below: seven data fields plus six fillers, F01
        ' to F06.
        Dim nFieldCnt As Integer = 13

        hFile = sx_CreateNew(w_file & ".DBF", "Tmp", Dranovik1.SDEFOX, nFieldCnt)

        ' Each filler is never written by the copy functions, so it stays blank from
        ' sx_AppendBlank; the widths add up to 196 characters of field data.
        sx_CreateField("T_CLIENT", "C", 8, 0)
        sx_CreateField("F01", "C", 1, 0)

        sx_CreateField("T_CONTRIB", "C", 10, 0)
        sx_CreateField("F02", "C", 2, 0)

        sx_CreateField("T_NOME", "C", 40, 0)
        sx_CreateField("F03", "C", 2, 0)

        sx_CreateField("T_ADDR1", "C", 60, 0)
        sx_CreateField("F04", "C", 1, 0)

        sx_CreateField("T_CITY", "C", 25, 0)
        sx_CreateField("F05", "C", 1, 0)

        sx_CreateField("T_POSTAL", "C", 30, 0)
        sx_CreateField("F06", "C", 1, 0)

        sx_CreateField("T_COUNTRY", "C", 15, 0)

        ' Writes the defined structure; the table is then closed and reopened by name so the index
        ' can be attached.
        sx_CreateExec()
        sx_Close()

        hFile = sx_Use(w_file, "KEY1", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        ' Builds tag KEY1 on T_CLIENT in the .CDX deleted earlier, so the index starts empty with
        ' the new table.
        hFile = sx_IndexTag(w_file_Temp, "KEY1", "T_CLIENT", 0, 0, "")

        sx_Close()

    End Function

    ''' <summary>
    ''' Builds the sales table the same way: fifteen fields, eight data fields plus fillers F01 to
    ''' F07, and a KEY1 tag.
    ''' </summary>
    Function xCriaTempFilePHC_Vendas(ByRef w_file As String)

        Dim w_file_Temp As String

        File.Delete(w_file & ".DBF")
        w_file_Temp = w_file & ".CDX"
        File.Delete(w_file_Temp)

        Dim hFile As Object
        Dim nFieldCnt As Integer = 15

        hFile = sx_CreateNew(w_file & ".DBF", "Tmp", Dranovik1.SDEFOX, nFieldCnt)

        sx_CreateField("T_DATE", "C", 10, 0)
        sx_CreateField("F01", "C", 1, 0)

        sx_CreateField("T_DOC_TP", "C", 2, 0)
        sx_CreateField("F02", "C", 1, 0)

        sx_CreateField("T_NUMBER", "C", 8, 0)
        sx_CreateField("F03", "C", 2, 0)

        sx_CreateField("T_CLIENT", "C", 8, 0)
        sx_CreateField("F04", "C", 1, 0)

        ' Numeric with two decimal places; every other column, the date included, is stored as
        ' text.
        sx_CreateField("T_LIQ", "N", 12, 2)
        sx_CreateField("F05", "C", 1, 0)

        sx_CreateField("T_IVA", "N", 12, 2)
        sx_CreateField("F06", "C", 1, 0)

        sx_CreateField("T_TAXA", "C", 1, 0)
        sx_CreateField("F07", "C", 2, 0)

        sx_CreateField("T_MERC", "C", 1, 0)

        sx_CreateExec()
        sx_Close()

        hFile = sx_Use(w_file, "KEY1", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        ' The key joins the 10-character date text with the 2-character document type, so rows
        ' sort by date text first, then by type within the same date.
        hFile = sx_IndexTag(w_file_Temp, "KEY1", "T_DATE+T_DOC_TP", 0, 0, "")

        sx_Close()

    End Function

End Class
