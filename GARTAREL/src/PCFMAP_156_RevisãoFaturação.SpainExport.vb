' Builds an Excel workbook from the records of the table opened under the alias Temp, one sheet
' row per record, grouped by the first character of GRUPO, then lets the user save and open it.
' xExcelExportSpain first creates the cell styles and the header row, then walks the table once in
' TmpCdx order, writing values and per-row formulas. When the group character changes it writes a
' subtotal row and records that row's Excel number in mColunas. After the table is closed, those
' numbers are joined into grand-total formulas, followed by a Rapels line. The sheet, the labels,
' mTempFolder, mCheckedIndices and several m-prefixed fields belong to the form class and are
' shared with the rest of it.
Imports Apollo.ApolloAPI

Partial Public Class PCFMAP_156_RevisãoFaturação
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sheet indices are zero-based but formulas use one-based Excel rows, so every reference adds
    ''' 1. Column letters follow the index: 12 is M (Quant), 13 is N (Peso), 14 is O (Liquido), 16
    ''' is Q, 17 is R, 18 is S, 20 is U, 21 is V, 22 is W and 23 is X.
    ''' </summary>
    Private Function xExcelExportSpain()
        '-----------------
        Dim mRow_xls As Object
        ' These hold the formula strings for one group's subtotal row. mMEEND and mMEEUUR2 are
        ' later reused as text accumulators for the grand total.
        Dim mMESTART, mMEEND, mMEEND2, mMEEUUR, mMEEUUR2 As Object
        '----------------------- xls vars
        Dim w_file_xls As String
        Dim w_file_save As Object
        '----------------------- xls vars
        Dim mStyle_header_left As C1.C1Excel.XLStyle
        Dim mStyle_header_center As C1.C1Excel.XLStyle
        Dim mStyle_header_right As C1.C1Excel.XLStyle
        Dim mStyle_content_number As C1.C1Excel.XLStyle
        Dim mStyle_contentS_number As C1.C1Excel.XLStyle
        Dim mStyle_contentS_n_number As C1.C1Excel.XLStyle
        Dim mStyle_content_red_number As C1.C1Excel.XLStyle
        Dim mStyle_contentS_red_number As C1.C1Excel.XLStyle
        Dim mStyle_header_redperc As C1.C1Excel.XLStyle
        Dim mStyle_header_date As C1.C1Excel.XLStyle
        Dim mStyleL As C1.C1Excel.XLStyle
        Dim mStyleC As C1.C1Excel.XLStyle
        Dim mStyleP As C1.C1Excel.XLStyle
        Dim mPos As Object
        Dim mGroup As Object
        Dim mGroupT As Object
        Dim mGroupI As Object
        Dim mGroupS As Object
        Dim mLinha As Object
        Dim mProduto As Object
        Dim mProduto_name As Object
        Dim mProduto_esp As Object
        Dim mProduto_esp_name As Object
        Dim mCliente As Object
        Dim mCliente_name As Object
        Dim mRappel As Object
        Dim mDataEmissao As Object
        Dim mRegiao As Object
        Dim mPeso As Object
        Dim mMin_Grande_Dist As Object
        Dim mNRP_vs_GD As Object
        Dim mKg_Cu_km As Object
        Dim mNome_grupo As Object
        Dim mColunas() As Integer
        ' ReDim with 50 gives indices 0 to 50, so up to 51 subtotal row numbers can be stored.
        ' Slots never filled stay 0 and are skipped when the grand totals are built.
        ReDim mColunas(50)
        '--------------------
        Label5.Text = "Criação do xls"
        ' Refresh repaints the label immediately, because the export runs on the UI thread and the
        ' text would otherwise not appear until the method returns.
        Label5.Refresh()
        '--------------------
        w_file_xls = mTempFolder & "T0000156.xls"
        ' Any leftover T0000156.xls in the temp folder is removed first.
        If System.IO.File.Exists(w_file_xls) Then
            System.IO.File.Delete(w_file_xls)
        End If

        ' The styles are created on C1XLBook1. Their names do not match their alignment:
        ' header_right centres its text and header_center aligns to the far side.
        mStyle_header_left = New C1.C1Excel.XLStyle(C1XLBook1)
        mStyle_header_left.Font = New System.Drawing.Font("Arial", 10, FontStyle.Bold)
        mStyle_header_left.BackColor = System.Drawing.Color.Yellow
        mStyle_header_left.ForeColor = System.Drawing.Color.Black
        mStyle_header_left.AlignVert = C1.C1Excel.XLAlignVertEnum.Center
        mStyle_header_left.AlignHorz = C1.C1Excel.XLAlignHorzEnum.Near
        mStyle_header_center = New C1.C1Excel.XLStyle(C1XLBook1)
        mStyle_header_center.Font = New System.Drawing.Font("Arial", 10, FontStyle.Bold)
        mStyle_header_center.BackColor = System.Drawing.Color.Yellow
        mStyle_header_center.ForeColor = System.Drawing.Color.Black
        mStyle_header_center.AlignVert = C1.C1Excel.XLAlignVertEnum.Center
        mStyle_header_center.AlignHorz = C1.C1Excel.XLAlignHorzEnum.Far
        mStyle_header_right = New C1.C1Excel.XLStyle(C1XLBook1)
        mStyle_header_right.Font = New System.Drawing.Font("Arial", 10, FontStyle.Bold)
        mStyle_header_right.BackColor = System.Drawing.Color.Yellow
        mStyle_header_right.ForeColor = System.Drawing.Color.Black
        mStyle_header_right.AlignVert = C1.C1Excel.XLAlignVertEnum.Center
        mStyle_header_right.AlignHorz = C1.C1Excel.XLAlignHorzEnum.Center
        mStyle_content_number = New C1.C1Excel.XLStyle(C1XLBook1)
        mStyle_content_number.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular)
        mStyle_content_number.Format = "###,###,##0.00"
        '--------------------
        mStyle_content_red_number = New C1.C1Excel.XLStyle(C1XLBook1)
        mStyle_content_red_number.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular)
        mStyle_content_red_number.Format = "###,###,##0.00"
        mStyle_content_red_number.ForeColor = System.Drawing.Color.Red
        '--------------------
        mStyle_contentS_number = New C1.C1Excel.XLStyle(C1XLBook1)
        mStyle_contentS_number.Font = New System.Drawing.Font("Arial", 10, FontStyle.Bold)
        mStyle_contentS_number.Format = "###,###,##0.00"
        mStyle_contentS_number.ForeColor = System.Drawing.Color.DarkRed
        mStyle_contentS_n_number = New C1.C1Excel.XLStyle(C1XLBook1)
        mStyle_contentS_n_number.Font = New System.Drawing.Font("Arial", 10, FontStyle.Bold)
        mStyle_contentS_n_number.ForeColor = System.Drawing.Color.DarkRed
        mStyle_contentS_red_number = New C1.C1Excel.XLStyle(C1XLBook1)
        mStyle_contentS_red_number.Font = New System.Drawing.Font("Arial", 10, FontStyle.Bold)
        ' Despite its name, this is a bold black percentage format, used in column 19 when the
        ' stored NRP_VS_GDIT value is not negative.
        mStyle_contentS_red_number.ForeColor = System.Drawing.Color.Black
        mStyle_contentS_red_number.Format = "##0.00%"
        '---------------------------
        mStyle_header_redperc = New C1.C1Excel.XLStyle(C1XLBook1)
        mStyle_header_redperc.Font = New System.Drawing.Font("Arial", 10, FontStyle.Bold)
        mStyle_header_redperc.ForeColor = System.Drawing.Color.Red
        mStyle_header_redperc.Format = "##0.00%"
        '------------------------------------------------------
        mStyle_header_date = New C1.C1Excel.XLStyle(C1XLBook1)
        mStyle_header_date.Format = "dd/mm/yyyy"
        mStyle_header_date.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular)
        mStyle_header_date.AlignHorz = C1.C1Excel.XLAlignHorzEnum.Center
        '-------------
        mStyleL = New C1.C1Excel.XLStyle(C1XLBook1)
        mStyleL.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular)
        mStyleL.AlignVert = C1.C1Excel.XLAlignVertEnum.Center
        mStyleL.AlignHorz = C1.C1Excel.XLAlignHorzEnum.Near
        mStyleC = New C1.C1Excel.XLStyle(C1XLBook1)
        mStyleC.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular)
        mStyleC.AlignVert = C1.C1Excel.XLAlignVertEnum.Center
        mStyleC.AlignHorz = C1.C1Excel.XLAlignHorzEnum.Center
        mStyleP = New C1.C1Excel.XLStyle(C1XLBook1)
        mStyleP.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular)
        mStyleP.Format = "#,###,###.00"


        ' mHdr1a and mHdr1b are form-level fields that supply the captions of columns 18 and 19.
        mHdr1a = "Min Grande Dist"
        mHdr1b = "NRP versus GD"
        sheet(0, 0).Value = "Grp"
        sheet(0, 1).Value = "Produto"
        sheet(0, 2).Value = "Nome"
        sheet(0, 3).Value = "Articulo"
        sheet(0, 4).Value = "Nombre"
        sheet(0, 5).Value = "Doc"
        sheet(0, 6).Value = "Cliente"
        sheet(0, 7).Value = "Nome Cliente"
        sheet(0, 8).Value = "Rappel"
        sheet(0, 9).Value = "Documento"
        sheet(0, 10).Value = "Data"
        sheet(0, 11).Value = "Região"
        sheet(0, 12).Value = "Quant"
        sheet(0, 13).Value = "Peso"
        sheet(0, 14).Value = "Liquido"
        sheet(0, 15).Value = "Eur/Kg"
        sheet(0, 16).Value = "Eur/Km"
        sheet(0, 17).Value = "Preço NRP"
        sheet(0, 18).Value = mHdr1a
        sheet(0, 19).Value = mHdr1b
        sheet(0, 20).Value = "Total Faturado"
        sheet(0, 21).Value = "Total NRP"
        sheet(0, 22).Value = "Kg Cu por Km"
        sheet(0, 23).Value = "Kgs Cu"
        sheet(0, 24).Value = "Preço €/Kg"
        '-----------------------------------
        Dim mlastcolumn As Integer = 28
        If (mCheckedIndices = 2) Then
            mlastcolumn = 26
        End If
        If (mCheckedIndices = 3) Then
            mlastcolumn = 24
        End If



        For mPos = 0 To mlastcolumn
            ' Columns 0, 5, 10 and 11 get centred headers, every column after 11 is right-aligned,
            ' and the rest are left-aligned.
            If (mPos = 0 Or mPos = 5 Or mPos = 10 Or mPos = 11) Then
                sheet(0, mPos).Style = mStyle_header_right
            ElseIf (mPos > 11) Then
                sheet(0, mPos).Style = mStyle_header_center
            Else
                sheet(0, mPos).Style = mStyle_header_left
            End If
        Next
        sheet.Rows(0).Height = 400
        Dim mColumnas As Integer = 0
        ' The grouping below requires records with the same first GRUPO character to be adjacent
        ' in the TmpCdx order, because a group ends at the first record whose character differs.
        Dim xx1 As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx"))
        sx_Count()
        sx_GoTop()
        ' Row 0 holds the header, so data starts at sheet row 1, which is Excel row 2.
        mRow_xls = 1
        Do While sx_Eof() = 0
            ' Each pass of the outer loop handles one group. mGroupT is the Excel row of the
            ' group's first record and stays fixed, while mGroupI is moved to each written
            ' record's row.
            mGroup = Mid(sx_GetString("GRUPO"), 1, 1)
            mGroupS = 0
            mGroupT = (CInt(mRow_xls) + 1).ToString
            mGroupI = (CInt(mRow_xls) + 1).ToString
            ' The inner loop always runs at least once, since mGroup was just read from the
            ' current record. So every group has at least one data row and a non-empty SUM range.
            Do While mGroup = Mid(sx_GetString("GRUPO"), 1, 1) And sx_Eof() = 0
                ' mLinha is the Excel number of the row being written, used by every formula on
                ' it; for example, mRow_xls 1 gives "2".
                mLinha = (CInt(mRow_xls) + 1).ToString
                mGroup = Mid(sx_GetString("GRUPO"), 1, 1)
                mProduto = sx_GetString("PRODUTO")
                mProduto_name = sx_GetString("NOME")
                mProduto_esp = sx_GetString("PROD_ESP")
                mProduto_esp_name = sx_GetString("NOME_ESP")
                mDocTp = sx_GetString("DOC")
                mCliente = sx_GetString("CLIENTE")
                mCliente_name = sx_GetString("NOMBRE_CLI")
                ' Products whose code starts with "60" get a rappel of 0. This makes their Preço
                ' NRP equal to their Eur/Km value.
                If (Mid(mProduto, 1, 2) = "60") Then
                    mRappel = 0.0
                Else
                    mRappel = sx_GetDouble("RAPPEL")
                End If
                mNumber = sx_GetString("NUM_DOC")
                mDataEmissao = xx_GetDateString("DATA")
                mRegiao = sx_GetString("REGIAO")
                mQuant = sx_GetDouble("QUANT")
                '------------------------------------------------------------
                mPeso = sx_GetDouble("PESO")
                mPrcX = sx_GetDouble("PRCX")
                mPrcY = sx_GetDouble("PRCY")
                mPrcZ = sx_GetDouble("PRCZ")
                mLiq = sx_GetDouble("LIQUIDO")
                mMin_Grande_Dist = sx_GetDouble("MIN_GRA_DST")
                mNRP_vs_GD = sx_GetDouble("NRP_VS_GDIT")
                mKg_Cu_km = sx_GetDouble("KG_CU_KM")
                '------------------------------------------------------------
                If Len(Trim(mGroup)) = 0 Then
                    mNome_grupo = "?"
                Else
                    mNome_grupo = mGroup
                End If
                '------------------------
                sheet(mRow_xls, 0).Value = mNome_grupo
                sheet(mRow_xls, 1).Value = mProduto
                sheet(mRow_xls, 2).Value = mProduto_name
                sheet(mRow_xls, 3).Value = mProduto_esp
                sheet(mRow_xls, 4).Value = mProduto_esp_name
                sheet(mRow_xls, 5).Value = mDocTp
                sheet(mRow_xls, 6).Value = mCliente
                sheet(mRow_xls, 7).Value = mCliente_name
                sheet(mRow_xls, 8).Value = mRappel
                sheet(mRow_xls, 9).Value = mNumber
                sheet(mRow_xls, 10).Value = mDataEmissao
                sheet(mRow_xls, 11).Value = mRegiao
                sheet(mRow_xls, 12).Value = mQuant
                sheet(mRow_xls, 13).Value = mPeso
                sheet(mRow_xls, 14).Value = mLiq
                '-------------------------------------------
                sheet(mRow_xls, 15).Formula = "=O" & mLinha & "/+N" & mLinha
                sheet(mRow_xls, 16).Formula = "=O" & mLinha & "*1000/+M" & mLinha
                sheet(mRow_xls, 17).Formula = "=Q" & mLinha & "-(Q" & mLinha & "*(I" & mLinha & "/100))"

                sheet(mRow_xls, 18).Value = mMin_Grande_Dist
                ' With a zero minimum, (R-S)/S would divide by zero, so the cell gets the constant
                ' 1 instead, shown as 100.00% in the percent style.
                If (mMin_Grande_Dist <> 0) Then
                    sheet(mRow_xls, 19).Formula = "=((+R" & mLinha & "-S" & mLinha & ")/+S" & mLinha & ")"
                Else
                    sheet(mRow_xls, 19).Value = 1
                End If
                ' U and V scale the per-thousand prices back to totals. For example, O = 500 and M
                ' = 200 give Q = 2500, and U = 2500*200/1000 = 500, which recovers Liquido. V does
                ' the same with the rappel-reduced price R.
                sheet(mRow_xls, 20).Formula = "=Q" & mLinha & "*M" & mLinha & "/1000"
                sheet(mRow_xls, 21).Formula = "=R" & mLinha & "*M" & mLinha & "/1000"
                sheet(mRow_xls, 22).Value = mKg_Cu_km
                ' X is the stored Kg Cu por Km times Quant/1000, and Y = V/X gives NRP value per
                ' kg of copper for the row.
                sheet(mRow_xls, 23).Formula = "=W" & mLinha & "*M" & mLinha & "/1000"
                sheet(mRow_xls, 24).Formula = "=V" & mLinha & "/X" & mLinha
                sheet(mRow_xls, 0).Style = mStyleC
                sheet(mRow_xls, 1).Style = mStyleL
                sheet(mRow_xls, 2).Style = mStyleL
                sheet(mRow_xls, 3).Style = mStyleL
                sheet(mRow_xls, 4).Style = mStyleL
                sheet(mRow_xls, 5).Style = mStyleC
                sheet(mRow_xls, 6).Style = mStyleL
                sheet(mRow_xls, 7).Style = mStyleL
                ' A positive rappel is shown in red; zero or negative uses the plain number style.
                If (mRappel > 0) Then
                    sheet(mRow_xls, 8).Style = mStyle_content_red_number
                Else
                    sheet(mRow_xls, 8).Style = mStyle_content_number
                End If
                sheet(mRow_xls, 9).Style = mStyleC
                sheet(mRow_xls, 10).Style = mStyle_header_date
                sheet(mRow_xls, 11).Style = mStyleC
                sheet(mRow_xls, 12).Style = mStyleP
                sheet(mRow_xls, 13).Style = mStyle_content_number
                sheet(mRow_xls, 14).Style = mStyle_content_number
                sheet(mRow_xls, 15).Style = mStyle_content_number
                sheet(mRow_xls, 16).Style = mStyle_content_number
                sheet(mRow_xls, 17).Style = mStyle_content_number
                sheet(mRow_xls, 18).Style = mStyle_content_number
                ' The colour comes from the stored NRP_VS_GDIT field, not from the formula result
                ' in the cell: negative is red, anything else is black.
                If (mNRP_vs_GD < 0) Then
                    sheet(mRow_xls, 19).Style = mStyle_header_redperc
                Else
                    sheet(mRow_xls, 19).Style = mStyle_contentS_red_number
                End If

                sheet(mRow_xls, 20).Style = mStyle_content_number
                sheet(mRow_xls, 21).Style = mStyle_content_number
                sheet(mRow_xls, 22).Style = mStyleP
                sheet(mRow_xls, 23).Style = mStyleP
                sheet(mRow_xls, 24).Style = mStyle_content_number
                '------------------------------------------------------
                mGroupS = mGroupS + 1
                ' After the last record of the group, mGroupI holds that record's Excel row, which
                ' closes the SUM range below.
                mGroupI = (CInt(mRow_xls) + 1).ToString
                '-----------------
                mRow_xls = mRow_xls + 1
                Call sx_Skip(1)
            Loop
            '-------------------------------------------------
            mMESTART = "=SUM(O" & mGroupT & ":O" & mGroupI & ")"
            mMEEND = "=SUM(U" & mGroupT & ":U" & mGroupI & ")"
            mMEEND2 = "=SUM(V" & mGroupT & ":V" & mGroupI & ")"
            mMEEUUR = "=SUM(X" & mGroupT & ":X" & mGroupI & ")"
            ' Y on the subtotal row divides that row's own V and X sums. This gives a weighted
            ' ratio for the group rather than a sum of the row ratios.
            mMEEUUR2 = "=V" & CInt(mRow_xls + 1).ToString & "/X" & CInt(mRow_xls + 1).ToString
            ' mGroupI is reused as the label text once the range formulas have been built.
            mGroupI = "Sub Total Grupo " & mGroup
            sheet(mRow_xls, 19).Value = mGroupI
            sheet(mRow_xls, 14).Formula = mMESTART
            sheet(mRow_xls, 20).Formula = mMEEND
            sheet(mRow_xls, 21).Formula = mMEEND2
            sheet(mRow_xls, 23).Formula = mMEEUUR
            sheet(mRow_xls, 24).Formula = mMEEUUR2
            sheet(mRow_xls, 19).Style = mStyle_contentS_n_number
            sheet(mRow_xls, 14).Style = mStyle_contentS_number
            sheet(mRow_xls, 20).Style = mStyle_contentS_number
            sheet(mRow_xls, 21).Style = mStyle_contentS_number
            sheet(mRow_xls, 23).Style = mStyle_contentS_number
            sheet(mRow_xls, 24).Style = mStyle_contentS_number
            ' The subtotal's Excel row number (5 in the example above) is stored for the grand
            ' total. Adding 2 to mRow_xls leaves one blank row before the next group.
            mColunas(mColumnas) = mRow_xls + 1
            mColumnas += 1
            mRow_xls = mRow_xls + 2
        Loop
        Call sx_CloseAll()
        '-------------------
        mGroup = ""
        mGroupI = ""
        mGroupS = ""
        mMEEND = ""
        mMEEUUR2 = ""
        '--------------------------------
        '             O18+O10+...
        '             U18+U10+...
        '------------------------
        For mPos = 0 To UBound(mColunas)
            ' Integer slots that were never filled hold 0, and comparing an Integer with Nothing
            ' compares it with 0, so only recorded rows are added. For example, subtotals at rows
            ' 5 and 11 give "+O5+O11".
            If (mColunas(mPos) <> Nothing) Then
                mGroup = mGroup & "+O" & mColunas(mPos).ToString
                mGroupI = mGroupI & "+U" & mColunas(mPos).ToString
                mGroupS = mGroupS & "+V" & mColunas(mPos).ToString
                mMEEND = mMEEND & "+X" & mColunas(mPos).ToString
            End If
        Next
        ' The Total row lands two blank rows below the last subtotal: one from the +2 in the loop
        ' and one from this step.
        mRow_xls = mRow_xls + 1
        sheet(mRow_xls, 19).Value = "Total"
        sheet(mRow_xls, 14).Formula = mGroup
        sheet(mRow_xls, 14).Style = mStyle_contentS_number
        sheet(mRow_xls, 20).Formula = mGroupI
        sheet(mRow_xls, 21).Formula = mGroupS
        sheet(mRow_xls, 23).Formula = mMEEND
        ' As with the subtotals, Y on the Total row is V/X of its own cells.
        mMEEUUR2 = "=V" & CInt(mRow_xls + 1).ToString & "/X" & CInt(mRow_xls + 1).ToString
        sheet(mRow_xls, 24).Formula = mMEEUUR2
        sheet(mRow_xls, 19).Style = mStyle_contentS_n_number
        sheet(mRow_xls, 20).Style = mStyle_contentS_number
        sheet(mRow_xls, 21).Style = mStyle_contentS_number
        sheet(mRow_xls, 23).Style = mStyle_contentS_number
        sheet(mRow_xls, 24).Style = mStyle_contentS_number
        ' This is built before mRow_xls moves, so it points at the Total row: total invoiced (U)
        ' minus total NRP (V). The result is placed two rows further down, labelled Rapels.
        mMEEUUR2 = "=U" & CInt(mRow_xls + 1).ToString & "-V" & CInt(mRow_xls + 1).ToString
        mRow_xls = mRow_xls + 2
        sheet(mRow_xls, 19).Value = "Rapels"
        sheet(mRow_xls, 20).Formula = mMEEUUR2
        sheet(mRow_xls, 19).Style = mStyle_contentS_n_number
        sheet(mRow_xls, 20).Style = mStyle_contentS_number
        '-----------------
        Label5.Text = "Autosize do xls"
        Label5.Refresh()
        Call AutoSizeColumns(sheet)
        ' Freezing keeps the header row and the first three columns visible while scrolling.
        sheet.Rows.Frozen = 1
        sheet.Columns.Frozen = 3
        '-----------------------------------------------------------------------
        Label5.Text = "Save do xls"
        Label5.Refresh()
        SaveFileDialog1.Title = "Guardar ficheiro de Excel"
        SaveFileDialog1.Filter = "Ficheiros xls|*.xls"
        SaveFileDialog1.CreatePrompt = True
        '-------------------------------------------
        SaveFileDialog1.InitialDirectory = mTempFolder
        '-----------------
        Select Case (SaveFileDialog1.ShowDialog())
            Case Windows.Forms.DialogResult.Cancel
                Label6.Text = "Cancelado. Ficheiro não foi guardado!"
            Case Windows.Forms.DialogResult.OK
                w_file_save = SaveFileDialog1.FileName
                C1XLBook1.Save(w_file_save)
                '--------------
                Label5.Text = "Abrir o Excel"
                Label5.Refresh()
                ' Process.Start on a file path asks the shell to open it with the program
                ' registered for .xls files.
                Process.Start(w_file_save)
        End Select

    End Function

End Class
