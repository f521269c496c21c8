' Builds a bank-transaction list screen that shows a temporary FoxPro table in a grid, one page at
' a time. The Load handler sets up the grid and the navigator bar. It also fills a bank-selection
' menu from the bank table, then shows Panel2 over a hidden grid and sets mLoaded. Each later grid
' resize works out NumRows and calls Show_Data, which opens the temporary file, moves to the
' record held in mPointer and fills that many rows. xCriaFich rebuilds the temporary table and its
' index tags at w_file, so w_file must already hold the path that Show_Data assigns.
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing
Imports fnt = System.Drawing.Font
Imports System.IO
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.ComponentModel.TypeDescriptor
Imports Apollo.ApolloAPI

Partial Public Class PCFS80_Lista_Transacções
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    Private Sub PCFS80_Lista_Transacções_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mModulo = "PCFS80"

        NicePanel1.Hide() : NicePanel2.Hide()

        '   Initialization Stuff  
        Call xSetTooltips()
        Call xProfileUpd()
        Call xSetVisibility()

        ' A count of 1 keeps only the fixed header row 0, so the grid starts empty.
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        Grid1.Cols(0).AllowEditing = False
        Grid1.Cols(3).AllowEditing = False

        StatusBar1.Panels("Version").Text = mVersion
        StatusBar1.Panels("Licence").Text = "Licenciado a: " & Trim(mCompany)

        ' Column 2 is the only editable one, and it is edited through sCalendar because Show_Data
        ' puts the DATA field there.
        Grid1.AllowEditing = True
        Grid1.Cols(0).AllowEditing = False
        Grid1.Cols(1).AllowEditing = False
        Grid1.Cols(2).AllowEditing = True : Grid1.Cols(2).Editor = sCalendar
        Grid1.Cols(3).AllowEditing = False
        Grid1.Cols(4).AllowEditing = False
        Grid1.Cols(5).AllowEditing = False
        Grid1.Cols(6).AllowEditing = False
        Grid1.Cols(7).AllowEditing = False
        Grid1.Cols(8).AllowEditing = False
        Grid1.Cols(9).AllowEditing = False
        Grid1.Cols(10).AllowEditing = False
        Grid1.Cols(11).AllowEditing = False
        sCalendar.Visible = False

        ' Sorting is off because Show_Data adds each page in the date-index order, starting from
        ' mPointer.
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ContextMenu = ContextS80

        ' The mTab flags tested below are read after this call, and any flag equal to "AD" removes
        ' its group.
        Call xDefineAcessos()
        eBar.Width = 188
        eBar.Groups(9).Select()
        If mTab1 = "AD" Then eBar.Groups.Remove(Group1)
        If mTab2 = "AD" Then eBar.Groups.Remove(Group2)
        If mTab3 = "AD" Then eBar.Groups.Remove(Group3)
        ' In a single-line If, both statements after the colon belong to Then, so the mTab4 flag
        ' removes Group4 and Group5 together. The mTab8 flag works the same way for Group8 and
        ' Group9.
        If mTab4 = "AD" Then eBar.Groups.Remove(Group4) : eBar.Groups.Remove(Group5)
        If mTab6 = "AD" Then eBar.Groups.Remove(Group6)
        If mTab7 = "AD" Then eBar.Groups.Remove(Group7)
        If mTab8 = "AD" Then eBar.Groups.Remove(Group8) : eBar.Groups.Remove(Group9)
        If mTab10 = "AD" Then eBar.Groups.Remove(Group10)


        ' With mPointer at 0, the first Show_Data call positions near the end of the file rather
        ' than at a saved record.
        mPointer = 0 : MaximizeBox = True : Grid1.ExtendLastCol = True
        WindowState = FormWindowState.Maximized
        ' Sent to the back, the status bar is docked first and so below the sizer, not over the
        ' navigator's last group (as in PCF180_Lista).
        StatusBar1.SendToBack()

        ' wobj counts bank records whose account type is "1", and it picks which of the 20 menu
        ' handlers gets attached.
        Dim wobj As Object = 0
        Dim objTmp As Object
        miSelectBank.MenuItems.Clear()
        objTmp = XUSE(fPCFBAN, "SHARE")
        sx_GoTop()
        ' When the bank table has no records, the method sets mInvFiltro and m_next_prg and leaves
        ' before mLoaded is set, so resize events never reach Show_Data.
        If sx_Bof() And sx_Eof() Then
            sx_Close()
            MsgBox("Defina a Tabela de Bancos", MsgBoxStyle.Critical) : mInvFiltro = "All" : m_next_prg = "PCF180" : Exit Sub
        End If
        ' The loop can run past 20: after the 20th match wobj is still below 21, so the next
        ' type-1 record raises it to 21, matches no Case, and ends the loop. The menu therefore
        ' holds at most 20 banks.
        Do While sx_Eof() = 0 And wobj < 21
            If sx_GetString("B_ACCT_TP") = "1" Then
                wobj += 1
                Dim wtexto As Object = Trim(sx_GetString("B_NAME")) & " (" & Trim(sx_GetString("B_CODE")) & ")"
                Select Case wobj
                    ' Only the first qualifying bank's code is kept in mBankOne.
                    Case 1 : mBankOne = sx_GetString("B_CODE") : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem1_Click))
                    Case 2 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem2_Click))
                    Case 3 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem3_Click))
                    Case 4 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem4_Click))
                    Case 5 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem5_Click))
                    Case 6 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem6_Click))
                    Case 7 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem7_Click))
                    Case 8 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem8_Click))
                    Case 9 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem9_Click))
                    Case 10 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem10_Click))
                    Case 11 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem11_Click))
                    Case 12 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem12_Click))
                    Case 13 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem13_Click))
                    Case 14 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem14_Click))
                    Case 15 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem15_Click))
                    Case 16 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem16_Click))
                    Case 17 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem17_Click))
                    Case 18 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem18_Click))
                    Case 19 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem19_Click))
                    Case 20 : miSelectBank.MenuItems.Add(wtexto, New System.EventHandler(AddressOf Me.MenuItem20_Click))
                End Select
            End If
            ' The skip runs for every record, not just those of type "1", so the loop moves
            ' forward even past other account types.
            sx_Skip(1)
        Loop
        sx_Close()
        sDate.Text = Today
        xLoadBancos()
        Panel2.Show()
        Panel2.Dock = DockStyle.Fill
        Panel2.BringToFront()
        Grid1.Hide()
        ' mLoaded is set last so that size changes during setup do not call Show_Data before the
        ' form is ready.
        Me.mLoaded = True
    End Sub

    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged
        If Not mLoaded Then Exit Sub

        If Grid1.Rows.Count > 1 Then
            ' NumRows is the number of rows that fit, less one for the header. For example, a
            ' height of 420 with rows of 20 gives 420 / 20.2 ≈ 20.79, which CInt turns into 21, so
            ' NumRows is 20.
            NumRows = CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
            Dim vAjust As Object
            ' The leftover height goes to header row 0. In the example above, 420 − 20 × 20.2 =
            ' 16.
            vAjust = Grid1.Height - NumRows * (Grid1.Rows(1).HeightDisplay + 0.2)
            Grid1.Rows(0).HeightDisplay = vAjust
        Else
            ' With only the header present there is no data row to measure, so 20.2 is used as the
            ' row height.
            NumRows = CInt(Grid1.Height / 20.2) - 1
        End If
        Call Show_Data()
    End Sub

    Private Sub Show_Data()
        Dim iResp As Integer
        Dim wTipo As Object
        Dim wRecInd As Object
        Dim wDesc As Object
        Dim wSaldo As Object
        Dim lin As String
        Dim objTmp As Object

        w_file = mTempFolder & "T0000BAN"

        If Not File.Exists(w_file & ".dbf") Then
            MsgBox("Ficheiro de Temporário de Transacções de Bancos não existe", MsgBoxStyle.Critical) : Exit Sub
        End If

        ' The file is opened exclusively and ordered by TmpCdx1, which is keyed on DTOS(DATA), so
        ' rows come out in date order.
        objTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        TotRec = sx_RecCount
        Grid1.Rows.Count = 1

        If TotRec > 0 Then

            ' Starting from the last record, the code steps back NumRows − 8 records. With NumRows
            ' = 20 that is 12 steps, so 13 records are shown and the rest of the page stays empty.
            ' When NumRows is 8 or less, the loop does not run and only the last record is shown.
            If mPointer = 0 Then
                sx_SetOrder(sx_TagArea("TmpCdx1"))
                sx_GoBottom()
                For iResp = 1 To NumRows - 8
                    sx_Skip(-1)
                Next
                mPointer = sx_RecNo
            Else
                ' After a scroll, the code seeks mSearchDate with soft seek switched on, resets it
                ' to 0, and saves the record number it lands on as the new page start.
                If mAfterScroll Then
                    sx_SetSoftSeek(-1)
                    sx_Seek(mSearchDate)
                    sx_SetSoftSeek(0)
                    mPointer = sx_RecNo
                    mAfterScroll = False
                End If
                ' Every page after the first starts from the saved record number, whatever the
                ' current index order.
                sx_Go(mPointer)
            End If

            iResp = 1
            ' Filling stops at end of file or once NumRows rows are added, whichever comes first.
            While sx_Eof = 0 And iResp <= NumRows
                wTipo = sx_GetString("TIPO")
                wSaldo = Format(sx_GetDouble("SALDO"), "##,###,##0.00")
                If sx_GetString("RECIND") = "1" Then
                    wRecInd = True
                Else
                    wRecInd = False
                End If
                ' Each row is one tab-separated string. The leading tab leaves column 0 blank, and
                ' the fields then go to columns 1 BANCO, 2 DATA, 3 TIPO, 4 DESCR, 5 CHEQUE, 6
                ' RECIND, 7 credit, 8 debit, 9 SALDO, 10 CLIFOR, 11 EXTRATO, and last the record
                ' number.
                lin = Chr(9)
                lin = lin & sx_GetString("BANCO") & Chr(9)
                lin = lin & xx_GetDateString("DATA") & Chr(9)
                lin = lin & wTipo & Chr(9)
                wDesc = sx_GetString("DESCR")
                ' A blank description is replaced by a default text chosen from the type code. Any
                ' code not listed, "B" included, becomes the code followed by " DESCONHECIDO".
                If Trim(wDesc) = "" Then
                    If wTipo = "D" Then
                        wDesc = "DEPOSITO - CHEQUE"
                    ElseIf wTipo = "P" Then
                        wDesc = "DEPOSITO - CHEQUE PRE-DATADO"
                    ElseIf wTipo = "L" Then
                        wDesc = "DEPOSITO - LETRA"
                    ElseIf wTipo = "Z" Then
                        wDesc = "TRANSFERENCIA - CREDITO"
                    ElseIf wTipo = "C" Then
                        wDesc = "PAGAMENTO - CHEQUE"
                    ElseIf wTipo = "M" Then
                        wDesc = "PAGAMENTO - MULTIBANCO"
                    ElseIf wTipo = "$" Then
                        wDesc = "LEVANTAMENTO - CASH"
                    ElseIf wTipo = "T" Then
                        wDesc = "TRANSFERENCIA - DEBITO"
                    ElseIf wTipo = "s" Then
                        wDesc = "PAGAMENTO - SERVICOS"
                    ElseIf wTipo = "J" Then
                        wDesc = "PAGAMENTO - JUROS"
                    Else
                        wDesc = wTipo & " DESCONHECIDO"
                    End If
                End If
                lin = lin & wDesc & Chr(9)
                lin = lin & sx_GetString("CHEQUE") & Chr(9)
                ' wRecInd holds a Boolean, so the row text gets the Boolean's string form.
                lin = lin & wRecInd & Chr(9)
                ' Types D, P, Z, L and B put VALOR in the credit column and leave the debit column
                ' empty; every other type does the reverse. For example, type "C" with 50 shows
                ' "50.00" in the debit column.
                If InStr("DPZLB", wTipo) > 0 Then
                    lin = lin & Format(sx_GetDouble("VALOR"), "##,###,##0.00") & Chr(9)
                    lin = lin & Chr(9)
                Else
                    lin = lin & Chr(9)
                    lin = lin & Format(sx_GetDouble("VALOR"), "##,###,##0.00") & Chr(9)
                End If
                lin = lin & wSaldo & Chr(9)
                lin = lin & sx_GetString("CLIFOR") & Chr(9)
                lin = lin & sx_GetString("EXTRATO") & Chr(9)
                ' The record number ends the row so that a grid row can be traced back to its
                ' record in the file.
                lin = lin & sx_RecNo
                Grid1.AddItem(lin)
                sx_Skip(1)
                iResp += 1
            End While
        End If
        ' Every work area is closed here, so each call reopens the file from scratch.
        sx_CloseAll()
        Grid1.Focus()
    End Sub

    
    ''' <summary>
    ''' Whenever a cell changes, the row's SALDO cell in column 9 gets the red "Negativo" style if
    ''' Val of its text is below zero, and the black "Normal" style otherwise.
    ''' </summary>
    Private Sub fg_CellChanged(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles Grid1.CellChanged
        Dim cs As C1.Win.C1FlexGrid.CellStyle

        ' create cell style for negative values

        cs = Grid1.Styles.Add("Negativo")
        cs.ForeColor = Color.Red
        cs.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.RightCenter
        cs = Grid1.Styles.Add("Normal")
        cs.ForeColor = Color.Black
        cs.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.RightCenter

        ' if the cell contains a negative value, change its style

        If Val(Grid1(e.Row, 9)) < 0 Then
            cs = Grid1.Styles("Negativo")
            Grid1.SetCellStyle(e.Row, 9, cs)
        Else
            cs = Grid1.Styles("Normal")
            Grid1.SetCellStyle(e.Row, 9, cs)
        End If
    End Sub

#Region " Avanços Manuais "

    ''' <summary>
    ''' Rebuilds the temporary transaction table at w_file: it deletes the old table and index,
    ''' creates the 14 fields, reopens the file exclusively and builds five index tags in one CDX.
    ''' </summary>
    Public Function xCriaFich()

        Dim wUnique As Object
        Dim wIndex As String
        Dim wNumFields As Integer
        Dim objTmp As Object

        ' File.Delete does not raise an error when the file is absent, so a first run with no old
        ' table still works.
        File.Delete(w_file & ".DBF")
        wIndex = (w_file & ".CDX")
        File.Delete(wIndex)
        ' This count has to match the 14 sx_CreateField calls that follow.
        wNumFields = 14

        objTmp = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, wNumFields)
        sx_CreateField("BANCO", "C", 8, 0)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("DESCR", "C", 40, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("CLIFOR", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("CHEQUE", "C", 20, 0)
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("SALDO", "N", 12, 2)
        sx_CreateField("RECIND", "C", 1, 0)
        sx_CreateField("EXTRATO", "C", 8, 0)
        sx_CreateField("EXTR_DT", "D", 8, 0)
        sx_CreateField("NOTES", "C", 250, 0)
        sx_CreateField("RECNO", "N", 12, 0)

        ' The table file is written only by sx_CreateExec, and it must be closed before it is
        ' reopened for indexing.
        sx_CreateExec()
        sx_Close()

        ' reopen for index creation


        objTmp = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' Show_Data depends on TmpCdx1, the date tag. The next three tags order by cheque,
        ' client/supplier or reconciled flag, each followed by date, and TmpCdx5 orders by
        ' statement number alone.
        objTmp = sx_IndexTag(wIndex, "TmpCdx1", "DTOS(DATA)", wUnique, 0, "")
        objTmp = sx_IndexTag(wIndex, "TmpCdx2", "CHEQUE+DTOS(DATA)", wUnique, 0, "")
        objTmp = sx_IndexTag(wIndex, "TmpCdx3", "CLIFOR+DTOS(DATA)", wUnique, 0, "")
        objTmp = sx_IndexTag(wIndex, "TmpCdx4", "RECIND+DTOS(DATA)", wUnique, 0, "")
        objTmp = sx_IndexTag(wIndex, "TmpCdx5", "EXTRATO", wUnique, 0, "")
        sx_Close()

    End Function

#End Region


End Class
