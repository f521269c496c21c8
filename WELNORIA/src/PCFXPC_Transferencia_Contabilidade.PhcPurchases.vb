' Copies purchase document headers from the PCFENT table into a temporary table for the accounting
' transfer, writing one row per non-zero taxable base. xPHCCompras soft-seeks the header table to
' the start date and runs xCalcFactForn on each header from there to the end of the table. It then
' seeks back to the start date and copies the qualifying headers into the caller's file until the
' first date after sDateTo. While copying, it updates a progress bar and checks the lCancel flag,
' and every exit path closes all open areas. The two check-box handlers choose the source file
' paths and show or hide panels based on sPHC alone.
Option Strict Off
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Apollo.ApolloAPI

Partial Public Class PCFXPC_Transferencia_Contabilidade
    Inherits System.Windows.Forms.Form




    ''' <summary>
    ''' Returns False when no header falls on or after the start date, True when the scan completes,
    ''' and Nothing when the operator cancels, because Exit Function leaves the untyped result
    ''' unset.
    ''' </summary>
    Public Function xPHCCompras(ByRef w_file As String)
        Dim x As Object


        Dim w_i As Object
        Dim w_n As Object

        Dim w_F_STATUS As Object
        Dim w_F_TYPE As Object
        Dim m_date As Object
        Dim RECC As Object
        Dim T1 As Object
        Dim Contador As Object
        Dim Linhas As Object
        Dim mClient As Object
        Dim mInv_dt As Object
        Dim mInv_d As Date
        Dim mIva As Object
        Dim w_Net As Object
        Dim w_Linha As Object


        ' Leaves only the header row and turns off redraw; every exit path below sets Redraw back
        ' to True.
        Grid2.Rows.Count = 1
        Grid2.AllowEditing = False
        Grid2.SelectionMode() = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid2.FocusRect() = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid2.HighLight() = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid2.ShowCursor() = False
        Grid2.Redraw = False


        x = Format(sDateFrom.Value, "yyyyMMdd")
        x = Format(sDateTo.Value, "yyyyMMdd")


        w_F_STATUS = "ABC"
        w_F_TYPE = "FCD$"

        '   BUSCA EMPRESAS

        Ent = DranovikX.XUSE(Dranovik1.fPCFENT, "RW")

        ' The tag is set while PCFENT is the current area, and the later date seeks depend on that
        ' order having a yyyyMMdd date key.
        sx_SetOrder(sx_TagArea("PCFENT3"))

        Mov = DranovikX.XUSE(Dranovik1.fPCFMOV, "RW")

        sx_SetOrder(sx_TagArea("PCFMOV1"))

        sx_Select(Ent)

        m_date = Format(sDateFrom.Value, "yyyyMMdd")
        RECC = sx_RecCount()


        ' With soft seek on, a start date that has no exact match lands on the next higher key, so
        ' EOF here means no header on or after sDateFrom.
        sx_SetSoftSeek(True)
        sx_Seek(m_date)
        If sx_Eof() = True Then
            sx_SetSoftSeek(False)
            MsgBox("Não existem Compras para essa data")
            sx_CloseAll()
            Grid2.Redraw = True
            Return False
        End If

        sx_Select(Ent)

        ' This pass runs xCalcFactForn for each header from the seek position to the end of the
        ' table, ignoring sDateTo, and leaves the cursor at EOF.
        While sx_Eof() = 0
            mForCode = sx_GetString("F_CLIENT")
            mNumber = sx_GetString("F_NUMBER")
            xCalcFactForn(w_i, mNumber)
            sx_Skip(1)
        End While


        sx_Select(Ent)

        ' Seeking again while soft seek is still on moves back to the first header on or after the
        ' start date; soft seek is turned off only afterwards.
        sx_Seek(m_date)
        sx_SetSoftSeek(False)

        lExtract.Visible = True
        UltraProgressBar1.Visible = True

        lExtract.Refresh()


        ' The caller's file is opened exclusively under the alias Temp, and its handle T1 is used
        ' to switch between the output area and the header area.
        T1 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        'Quanto é o 100%
        sx_Select(Ent)
        ' Checks the first header's date before the loop: a blank date becomes xNodate, and a date
        ' after sDateTo forces EOF through GoBottom plus Skip, so the loop never runs.
        If sx_Eof() = 0 Then
            If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                mInv_d = xNodate
            Else
                x = xx_GetDateString("F_INV_DT")
                mInv_d = x
            End If
            If mInv_d > CDate(sDateTo.Value) Then
                sx_GoBottom()
                sx_Skip(1)
            End If
        End If
        Contador = 0
        Linhas = 1000000000
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        ' RECC counts the whole table, not just the date range, so the bar can stop short of
        ' Maximum until the end sets it; for example, RECC 10000 gives Maximum 200, and 500
        ' records read show 10.
        UltraProgressBar1.Maximum = (RECC / 50)

        While sx_Eof() = 0

            ' Lets the form handle clicks while the loop runs, which is how lCancel can change
            ' between records.
            Application.DoEvents()

            If lCancel Then
                sx_CloseAll()
                Grid2.Redraw = True
                UltraProgressBar1.Visible = False
                lExtract.Visible = False
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            Contador = Contador + 1
            ' Counts every header in range, whether or not it qualifies, and updates the bar once
            ' every 50 records.
            If Contador Mod 50 = 0 Then
                UltraProgressBar1.Value = Contador / 50
                UltraProgressBar1.Refresh()
            End If

            '*********** SAFT*****************
            mDocTp = sx_GetString("F_TYPE")
            mStatus = sx_GetString("F_STATUS")

            ' Keeps types F, C, D and $ with statuses A, B or C; the second InStr is used directly
            ' as a truth value, so any non-zero position counts.
            If InStr(w_F_TYPE, mDocTp) > 0 And InStr(w_F_STATUS, mStatus) Then

                mType = sx_GetString("F_TYPE")
                mClient = sx_GetString("F_CLIENT")
                mNumber = sx_GetString("F_NUMBER")
                mInv_dt = sx_GetString("F_INV_DT")
                x = xx_GetDateString("F_INV_DT")
                mInv_d = x
                mLiq = sx_GetDouble("F_TOTLIQ")
                mIva = sx_GetDouble("F_IVA")

                ' Esta a ler no ficheiro de compras
                mStockTp = sx_GetString("F_STOCK_TP")
                '*******************

                If mType = "F" Then
                    ' Maps the source type to the accounting document code; C is split by
                    ' F_STOCK_TP into 10 (N) or 11 (S), and any other combination is written as
                    ' "??".
                    mDocTp = "1"
                ElseIf mType = "$" Then
                    mDocTp = "2"
                ElseIf mType = "D" Then
                    mDocTp = "9"
                ElseIf mType = "C" And mStockTp = "N" Then
                    mDocTp = "10"
                ElseIf mType = "C" And mStockTp = "S" Then
                    mDocTp = "11"
                Else
                    mDocTp = "??"
                End If


                ' Each VAT amount is the base at that rate times the rate, rounded to cents; for
                ' example, F_INCID23 of 100.00 gives mIva23 of 23.00.
                mIva05 = Round(sx_GetDouble("F_INCID05") * 0.05, 2)
                mIva06 = Round(sx_GetDouble("F_INCID06") * 0.06, 2)

                mIva12 = Round(sx_GetDouble("F_INCID12") * 0.12, 2)
                mIva13 = Round(sx_GetDouble("F_INCID13") * 0.13, 2)

                mIva20 = Round(sx_GetDouble("F_INCID20") * 0.2, 2)
                mIva21 = Round(sx_GetDouble("F_INCID21") * 0.21, 2)

                mIva23 = Round(sx_GetDouble("F_INCID23") * 0.23, 2)

                ' F_INCID00 holds the base with no VAT and later becomes the row with T_TAXA "0".
                w_Net = sx_GetDouble("F_INCID00")

                mNet05 = sx_GetDouble("F_INCID05")

                '   Taxa Reduzida
                mNet06 = sx_GetDouble("F_INCID06")

                '   Taxa Intermédia
                mNet12 = sx_GetDouble("F_INCID12")

                mNet13 = sx_GetDouble("F_INCID13")

                mNet20 = sx_GetDouble("F_INCID20")

                mNet21 = sx_GetDouble("F_INCID21")

                mNet23 = sx_GetDouble("F_INCID23")

                If mStatus = "D" Then
                    mIva05 = 0
                    mIva12 = 0
                    mIva20 = 0

                    mIva06 = 0
                    mIva13 = 0
                    mIva21 = 0
                    mIva23 = 0

                    w_Net = 0

                    mNet05 = 0
                    mNet12 = 0
                    mNet20 = 0

                    mNet06 = 0
                    mNet13 = 0
                    mNet21 = 0
                    mNet23 = 0

                Else

                    ' Values are made absolute, so a negative base in the source is written as a
                    ' positive T_LIQ.
                    mLiq = System.Math.Abs(mLiq)
                    mIva05 = System.Math.Abs(mIva05)
                    mIva12 = System.Math.Abs(mIva12)
                    mIva20 = System.Math.Abs(mIva20)

                    mIva06 = System.Math.Abs(mIva06)
                    mIva13 = System.Math.Abs(mIva13)
                    mIva21 = System.Math.Abs(mIva21)
                    mIva23 = System.Math.Abs(mIva23)

                    w_Net = System.Math.Abs(w_Net)

                    mNet05 = System.Math.Abs(mNet05)
                    mNet12 = System.Math.Abs(mNet12)
                    mNet20 = System.Math.Abs(mNet20)

                    mNet06 = System.Math.Abs(mNet06)
                    mNet13 = System.Math.Abs(mNet13)
                    mNet21 = System.Math.Abs(mNet21)
                    mNet23 = System.Math.Abs(mNet23)

                End If


                w_n = w_n + 1
                w_Linha = Mid(w_n, 2, 3)


                '************** SAFT ******************

                sx_Select(T1)

                ' Writes one row for each non-zero base; for example, a document with F_INCID00 50
                ' and F_INCID23 100 gives two rows, T_TAXA "0" with 50 and T_TAXA "3" with 100.
                If w_Net <> 0 Then


                    sx_AppendBlank()

                    sx_PutString("T_DATE", Format(mInv_d, "yyyy-MM-dd"))
                    sx_PutString("T_DOC_TP", mDocTp)
                    sx_PutString("T_NUMBER", mNumber)
                    sx_PutString("T_CLIENT", mClient)
                    sx_PutDouble("T_LIQ", w_Net)
                    sx_PutString("T_TAXA", "0")
                    sx_PutString("T_MERC", "0")

                    sx_Commit()

                End If

                ' The 6% base becomes T_TAXA "1"; the 5%, 12%, 20% and 21% bases produce no rows
                ' here.
                If mNet06 <> 0 Then


                    sx_AppendBlank()

                    sx_PutString("T_DATE", Format(mInv_d, "yyyy-MM-dd"))
                    sx_PutString("T_DOC_TP", mDocTp)
                    sx_PutString("T_NUMBER", mNumber)
                    sx_PutString("T_CLIENT", mClient)
                    sx_PutDouble("T_LIQ", mNet06)
                    sx_PutString("T_TAXA", "1")
                    sx_PutString("T_MERC", "0")

                    sx_Commit()

                End If

                ' The 13% base becomes T_TAXA "2".
                If mNet13 <> 0 Then


                    sx_AppendBlank()

                    sx_PutString("T_DATE", Format(mInv_d, "yyyy-MM-dd"))
                    sx_PutString("T_DOC_TP", mDocTp)
                    sx_PutString("T_NUMBER", mNumber)
                    sx_PutString("T_CLIENT", mClient)
                    sx_PutDouble("T_LIQ", mNet13)
                    sx_PutString("T_TAXA", "2")
                    sx_PutString("T_MERC", "0")

                    sx_Commit()

                End If

                ' The 23% base becomes T_TAXA "3"; every row this method writes has T_MERC "0".
                If mNet23 <> 0 Then


                    sx_AppendBlank()

                    sx_PutString("T_DATE", Format(mInv_d, "yyyy-MM-dd"))
                    sx_PutString("T_DOC_TP", mDocTp)
                    sx_PutString("T_NUMBER", mNumber)
                    sx_PutString("T_CLIENT", mClient)
                    sx_PutDouble("T_LIQ", mNet23)
                    sx_PutString("T_TAXA", "3")
                    sx_PutString("T_MERC", "0")

                    sx_Commit()

                End If

            End If

            ' The header area must be selected again before Skip, because the writes above left
            ' the Temp area current.
            sx_Select(Ent)
            sx_Skip(1)

            If sx_Eof() = 0 Then
                If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then

                    mInv_d = xNodate

                Else
                    x = xx_GetDateString("F_INV_DT")
                    mInv_d = x

                End If

                ' Because headers are in date order, the first date after sDateTo ends the scan;
                ' moving past the bottom sets EOF, so the While condition fails.
                If mInv_d > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If

            End If

        End While


        ' Closes both tables and the Temp file, which releases the exclusive open for the caller.
        sx_CloseAll()

        Grid2.Redraw = True

        ' Fills the bar at the end, since a Maximum based on RECC is not always reached.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        UltraProgressBar1.Visible = False

        lExtract.Visible = False

        Return True


    End Function


    ''' <summary>
    ''' Both handlers test sPHC.Checked and not the control that raised the event, so either change
    ''' gives the same result; the two bodies need to stay identical.
    ''' </summary>
    Private Sub sPMR_CheckedChanged(sender As Object, e As EventArgs) Handles sPMR.CheckedChanged

        If sPHC.Checked Then
            sCobrancas.Visible = False
            sClientes.Text = "Clientes/Fornecedores"
            NicePanel1.Visible = False
            mFicheiroClientes = "C:\AAA\PHC\CLIENTES.TXT"
            mFicheiroFacturas = "C:\AAA\PHC\FACTURAS.TXT"
        Else
            sCobrancas.Visible = True
            sClientes.Text = "Clientes/Fornecedores"
            NicePanel1.Visible = True
            mFicheiroClientes = "F:\AAA\PMR_TESTE\CLIFOR.TXT"
            mFicheiroFacturas = "F:\AAA\PMR_TESTE\FACTURAS.TXT"
        End If

    End Sub

    ''' <summary>
    ''' When sPHC is checked, sCobrancas and NicePanel1 are hidden and the PHC client and invoice
    ''' paths are used; otherwise both are shown and the other pair of paths is used.
    ''' </summary>
    Private Sub sPHC_CheckedChanged(sender As Object, e As EventArgs) Handles sPHC.CheckedChanged

        If sPHC.Checked Then
            sCobrancas.Visible = False
            sClientes.Text = "Clientes/Fornecedores"
            NicePanel1.Visible = False
            mFicheiroClientes = "C:\AAA\PHC\CLIENTES.TXT"
            mFicheiroFacturas = "C:\AAA\PHC\FACTURAS.TXT"
        Else
            sCobrancas.Visible = True
            sClientes.Text = "Clientes/Fornecedores"
            NicePanel1.Visible = True
            mFicheiroClientes = "F:\AAA\PMR_TESTE\CLIFOR.TXT"
            mFicheiroFacturas = "F:\AAA\PMR_TESTE\FACTURAS.TXT"
        End If

    End Sub



End Class
