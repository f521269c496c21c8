' Builds and fills a read-only grid of posting accounts and handles the form's menus, source-file
' options and date range. xGrid3Style gives Grid3 32 columns: columns 1–4 hold group, class,
' description and journal, and columns 5–31 hold nine account, debit/credit and type triplets.
' xLoadGrid3 reads the table opened through DranovikX.XUse in the order of index tag PCFXPP1 and
' adds one tab-separated row per record, so its field order must match that column layout. The
' table editor, print and view menus, the three option handlers (which also clear Grid2) and the
' date handler are independent entry points.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports C1.Win.C1FlexGrid
Imports System.IO
Imports Apollo.ApolloAPI

Partial Public Class PCFXPC_Transferencia_Contabilidade
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each triplet of three adjacent columns shares one background so the account, its D/C flag
    ''' and its type read as a group. Styles 6–9 reuse the colours of styles 1–4, so Conta 6 (column
    ''' 20) is PaleGreen like Conta 1 (column 5). Each triplet is sized 60/30/50.
    ''' </summary>
    Function xGrid3Style()
        Dim mStyle1 As CellStyle
        Dim mStyle2 As CellStyle
        Dim mStyle3 As CellStyle
        Dim mStyle4 As CellStyle
        Dim mStyle5 As CellStyle
        Dim mStyle6 As CellStyle
        Dim mStyle7 As CellStyle
        Dim mStyle8 As CellStyle
        Dim mStyle9 As CellStyle

        ' The count includes column 0, which gets no caption, style or width here, as do columns
        ' 1–4, which keep default widths.
        Grid3.Cols.Count = 32
        Grid3.AllowEditing = False
        Grid3.SelectionMode = SelectionModeEnum.Row
        Grid3.FocusRect = FocusRectEnum.None
        Grid3.HighLight = HighLightEnum.Never
        Grid3.FocusRect = FocusRectEnum.None
        Grid3.ShowCursor = False

        ' Each style is created once by name and then fetched again by that name when assigned to
        ' its columns.
        mStyle1 = Grid3.Styles.Add("Style1")
        mStyle2 = Grid3.Styles.Add("Style2")
        mStyle3 = Grid3.Styles.Add("Style3")
        mStyle4 = Grid3.Styles.Add("Style4")
        mStyle5 = Grid3.Styles.Add("Style5")
        mStyle6 = Grid3.Styles.Add("Style6")
        mStyle7 = Grid3.Styles.Add("Style7")
        mStyle8 = Grid3.Styles.Add("Style8")
        mStyle9 = Grid3.Styles.Add("Style9")
        mStyle1.BackColor = Color.PaleGreen
        mStyle2.BackColor = Color.PaleTurquoise
        mStyle3.BackColor = Color.Pink
        mStyle4.BackColor = Color.LightGray
        mStyle5.BackColor = Color.LightYellow
        mStyle6.BackColor = Color.PaleGreen
        mStyle7.BackColor = Color.PaleTurquoise
        mStyle8.BackColor = Color.Pink
        mStyle9.BackColor = Color.LightGray


        Grid3.Cols(5).Style = Grid3.Styles("Style1")
        Grid3.Cols(6).Style = Grid3.Styles("Style1")
        Grid3.Cols(7).Style = Grid3.Styles("Style1")
        Grid3.Cols(8).Style = Grid3.Styles("Style2")
        Grid3.Cols(9).Style = Grid3.Styles("Style2")
        Grid3.Cols(10).Style = Grid3.Styles("Style2")
        Grid3.Cols(11).Style = Grid3.Styles("Style3")
        Grid3.Cols(12).Style = Grid3.Styles("Style3")
        Grid3.Cols(13).Style = Grid3.Styles("Style3")
        Grid3.Cols(14).Style = Grid3.Styles("Style4")
        Grid3.Cols(15).Style = Grid3.Styles("Style4")
        Grid3.Cols(16).Style = Grid3.Styles("Style4")
        Grid3.Cols(17).Style = Grid3.Styles("Style5")
        Grid3.Cols(18).Style = Grid3.Styles("Style5")
        Grid3.Cols(19).Style = Grid3.Styles("Style5")
        Grid3.Cols(20).Style = Grid3.Styles("Style6")
        Grid3.Cols(21).Style = Grid3.Styles("Style6")
        Grid3.Cols(22).Style = Grid3.Styles("Style6")
        Grid3.Cols(23).Style = Grid3.Styles("Style7")
        Grid3.Cols(24).Style = Grid3.Styles("Style7")
        Grid3.Cols(25).Style = Grid3.Styles("Style7")
        Grid3.Cols(26).Style = Grid3.Styles("Style8")
        Grid3.Cols(27).Style = Grid3.Styles("Style8")
        Grid3.Cols(28).Style = Grid3.Styles("Style8")
        Grid3.Cols(29).Style = Grid3.Styles("Style9")
        Grid3.Cols(30).Style = Grid3.Styles("Style9")
        Grid3.Cols(31).Style = Grid3.Styles("Style9")

        ' Titulos da Grid3
        Grid3.Cols(1).Caption = "Grp"
        Grid3.Cols(2).Caption = "Cla"
        Grid3.Cols(3).Caption = "Descrição"
        Grid3.Cols(4).Caption = "Diário"
        Grid3.Cols(5).Caption = "Conta 1"
        Grid3.Cols(6).Caption = "D/C"
        Grid3.Cols(7).Caption = "Tipo"
        Grid3.Cols(8).Caption = "Conta 2"
        Grid3.Cols(9).Caption = "D/C"
        Grid3.Cols(10).Caption = "Tipo"
        Grid3.Cols(11).Caption = "Conta 3"
        Grid3.Cols(12).Caption = "D/C"
        Grid3.Cols(13).Caption = "Tipo"
        Grid3.Cols(14).Caption = "Conta 4"
        Grid3.Cols(15).Caption = "D/C"
        Grid3.Cols(16).Caption = "Tipo"
        Grid3.Cols(17).Caption = "Conta 5"
        Grid3.Cols(18).Caption = "D/C"
        Grid3.Cols(19).Caption = "Tipo"
        Grid3.Cols(20).Caption = "Conta 6"
        Grid3.Cols(21).Caption = "D/C"
        Grid3.Cols(22).Caption = "Tipo"
        Grid3.Cols(23).Caption = "Conta 7"
        Grid3.Cols(24).Caption = "D/C"
        Grid3.Cols(25).Caption = "Tipo"
        Grid3.Cols(26).Caption = "Conta 8"
        Grid3.Cols(27).Caption = "D/C"
        Grid3.Cols(28).Caption = "Tipo"
        Grid3.Cols(29).Caption = "Conta 9"
        Grid3.Cols(30).Caption = "D/C"
        Grid3.Cols(31).Caption = "Tipo"

        ' Dimensão Colunas
        Grid3.Cols(5).Width = 60
        Grid3.Cols(6).Width = 30
        Grid3.Cols(7).Width = 50
        Grid3.Cols(8).Width = 60
        Grid3.Cols(9).Width = 30
        Grid3.Cols(10).Width = 50
        Grid3.Cols(11).Width = 60
        Grid3.Cols(12).Width = 30
        Grid3.Cols(13).Width = 50
        Grid3.Cols(14).Width = 60
        Grid3.Cols(15).Width = 30
        Grid3.Cols(16).Width = 50
        Grid3.Cols(17).Width = 60
        Grid3.Cols(18).Width = 30
        Grid3.Cols(19).Width = 50
        Grid3.Cols(20).Width = 60
        Grid3.Cols(21).Width = 30
        Grid3.Cols(22).Width = 50
        Grid3.Cols(23).Width = 60
        Grid3.Cols(24).Width = 30
        Grid3.Cols(25).Width = 50
        Grid3.Cols(26).Width = 60
        Grid3.Cols(27).Width = 30
        Grid3.Cols(28).Width = 50
        Grid3.Cols(29).Width = 60
        Grid3.Cols(30).Width = 30
        Grid3.Cols(31).Width = 50

    End Function

    ''' <summary>
    ''' Rows.Count = 1 drops every data row but keeps the header row, so an empty table leaves only
    ''' the captions. Redraw is switched off so the grid is not repainted once per AddItem. The
    ''' table is opened with "SHARE", ordered by tag PCFXPP1, walked from the top until sx_Eof
    ''' returns nonzero, and closed before painting resumes.
    ''' </summary>
    Public Function xLoadGrid3()
        Dim mLine As String

        Grid3.Rows.Count = 1
        Grid3.Redraw() = False
        DranovikX.XUse(Dranovik1.fPCFXPP, "SHARE")
        sx_SetOrder(sx_TagArea("PCFXPP1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            ' The leading tab leaves column 0 empty, so C_GRUPO lands in column 1 under the "Grp"
            ' caption and each triplet lines up with its styled columns.
            mLine = Chr(9)
            mLine = mLine & sx_GetString("C_GRUPO") & Chr(9)
            mLine = mLine & sx_GetString("C_CLASSE") & Chr(9)
            mLine = mLine & sx_GetString("C_DESCR") & Chr(9)
            mLine = mLine & sx_GetString("C_DIARIO") & Chr(9)
            mLine = mLine & sx_GetString("C_CONTA1") & Chr(9)
            mLine = mLine & sx_GetString("C_DBIND1") & Chr(9)
            mLine = mLine & sx_GetString("C_TYPE1") & Chr(9)
            mLine = mLine & sx_GetString("C_CONTA2") & Chr(9)
            mLine = mLine & sx_GetString("C_DBIND2") & Chr(9)
            mLine = mLine & sx_GetString("C_TYPE2") & Chr(9)
            mLine = mLine & sx_GetString("C_CONTA3") & Chr(9)
            mLine = mLine & sx_GetString("C_DBIND3") & Chr(9)
            mLine = mLine & sx_GetString("C_TYPE3") & Chr(9)
            mLine = mLine & sx_GetString("C_CONTA4") & Chr(9)
            mLine = mLine & sx_GetString("C_DBIND4") & Chr(9)
            mLine = mLine & sx_GetString("C_TYPE4") & Chr(9)
            mLine = mLine & sx_GetString("C_CONTA5") & Chr(9)
            mLine = mLine & sx_GetString("C_DBIND5") & Chr(9)
            mLine = mLine & sx_GetString("C_TYPE5") & Chr(9)
            mLine = mLine & sx_GetString("C_CONTA6") & Chr(9)
            mLine = mLine & sx_GetString("C_DBIND6") & Chr(9)
            mLine = mLine & sx_GetString("C_TYPE6") & Chr(9)
            mLine = mLine & sx_GetString("C_CONTA7") & Chr(9)
            mLine = mLine & sx_GetString("C_DBIND7") & Chr(9)
            mLine = mLine & sx_GetString("C_TYPE7") & Chr(9)
            mLine = mLine & sx_GetString("C_CONTA8") & Chr(9)
            mLine = mLine & sx_GetString("C_DBIND8") & Chr(9)
            mLine = mLine & sx_GetString("C_TYPE8") & Chr(9)
            mLine = mLine & sx_GetString("C_CONTA9") & Chr(9)
            mLine = mLine & sx_GetString("C_DBIND9") & Chr(9)
            mLine = mLine & sx_GetString("C_TYPE9") & Chr(9)
            ' The record number from sx_RecNo follows the ninth type field and has no trailing
            ' tab.
            mLine = mLine & sx_RecNo()
            Grid3.AddItem(mLine)

            ' Without this step sx_Eof never changes and the loop never ends.
            sx_Skip(1)
        Loop
        sx_Close()
        ' Redraw is restored only after the table is closed, then Refresh paints all the added
        ' rows at once.
        Grid3.Redraw() = True
        Grid3.Refresh()
    End Function

    ''' <summary>
    ''' Only sets the form-level lCancel flag; nothing in these handlers clears it again.
    ''' </summary>
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        lCancel = True
    End Sub

    ''' <summary>
    ''' Prints Grid2, not Grid3, in landscape with a 150 left margin in PrintDocument units
    ''' (hundredths of an inch). The header is the company name and map name on two lines. The
    ''' footer has the short date, a tab, then page text whose {0} and {1} are filled with the page
    ''' number and page count.
    ''' </summary>
    Private Sub ImprimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimeToolStripMenuItem.Click
        PrintDoc.DefaultPageSettings.Landscape = True
        PrintDoc.DefaultPageSettings.Margins.Left = 150
        Grid2.PrintParameters.HeaderFont = New Font("Arial", 12, FontStyle.Bold)
        Grid2.PrintParameters.FooterFont = New Font("Arial Narrow", 8, FontStyle.Italic)
        Grid2.PrintGrid(Trim("Lista de Documentos com Classificação Incorrecta"), CType(81, C1.Win.C1FlexGrid.PrintGridFlags), _
            Trim(Dranovik1.mCompany) & vbCrLf & Trim(mMapName), Format(Now, "d") & vbTab & "Pagª {0} of {1}")

    End Sub

    Private Sub ImprimeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimeToolStripMenuItem1.Click

        ' mReport is overwritten even when the file turns out to be missing.
        Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFXPP.rpt"
        ' The report settings on Dranovik1 are only changed when the report file exists, and they
        ' are set before the dialog opens.
        If File.Exists(Dranovik1.mReport) Then
            Dranovik1.mFilter = ""
            Dranovik1.mSubRep = ""
            Dranovik1.mChangeSeq = True
            Dranovik1.mRepName = "Tabela de Contas de Lançamento"
            Dim CRPrint As New CRPrint
            ' The dialog is modal, and Dispose afterwards frees it, because a form shown with
            ' ShowDialog is not disposed when it closes.
            CRPrint.ShowDialog()
            CRPrint.Dispose()
        Else
            MsgBox("Mapa não definido", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Process.Start opens the file with whatever program the shell associates with its extension.
    ''' </summary>
    Private Sub miView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miView.Click
        If File.Exists(mFullPath) Then
            System.Diagnostics.Process.Start(mFullPath)
        Else
            MsgBox("Ficheiro " & mFullPath & " não existe", MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub EditaTabelaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditaTabelaToolStripMenuItem.Click
        Dim PCFXPP_Tabela_de_Contas As New PCFXPP_Tabela_de_Contas()
        ' Grid3 is reloaded after the editor closes, whatever its result, so changes made there
        ' show up.
        PCFXPP_Tabela_de_Contas.ShowDialog()
        xLoadGrid3()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when the option is checked and when it is unchecked, and the
    ''' handler does not test Checked. The development environment uses a fixed file in the temp
    ''' folder, and otherwise the path comes from mFicheiroFacturas. Invoices share the base Grid1
    ''' layout with collections.
    ''' </summary>
    Private Sub sFacturas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sFacturas.CheckedChanged
        If Dranovik1.mEnvironment = "Desenvolvimento" Then
            sFicheiro.Text = Dranovik1.mTempFolder & "FACTURAS.TXT"
        Else
            sFicheiro.Text = mFicheiroFacturas
        End If
        xDefineGrid1_Base()
        Grid1.Refresh()
        ' Faz reset do Grid2
        Grid2.Rows.Count = 1
        Grid2.Refresh()
    End Sub

    ''' <summary>
    ''' The same pattern as the invoices option, except that clients get their own Grid1 layout from
    ''' xDefineGrid1_Cli.
    ''' </summary>
    Private Sub sClientes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sClientes.CheckedChanged
        If Dranovik1.mEnvironment = "Desenvolvimento" Then
            sFicheiro.Text = Dranovik1.mTempFolder & "CLIFOR.TXT"
        Else
            sFicheiro.Text = mFicheiroClientes
        End If
        xDefineGrid1_Cli()
        Grid1.Refresh()
        ' Faz reset do Grid2
        Grid2.Rows.Count = 1
        Grid2.Refresh()
    End Sub

    ''' <summary>
    ''' The same pattern as the invoices option, using COBRANCAS.TXT or mFicheiroCobrancas and the
    ''' base Grid1 layout.
    ''' </summary>
    Private Sub sCobrancas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sCobrancas.CheckedChanged
        If Dranovik1.mEnvironment = "Desenvolvimento" Then
            sFicheiro.Text = Dranovik1.mTempFolder & "COBRANCAS.TXT"
        Else
            sFicheiro.Text = mFicheiroCobrancas
        End If
        xDefineGrid1_Base()
        Grid1.Refresh()
        ' Faz reset do Grid2
        Grid2.Rows.Count = 1
        Grid2.Refresh()
    End Sub

    Private Sub sDateFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sDateFrom.ValueChanged
        ' Muda o DateTo para ultimo dia do mes corrente
        Dim mRef, sYear, sMonth, mDate1, mDate2 As Object
        Dim mCp As Object
        mRef = CDate(sDateFrom.Value)
        sYear = Year(mRef)
        sMonth = Month(mRef)
        ' The first of the month plus one month, minus one day, gives the month's last day
        ' whatever its length. For example, 15 March gives 1 March, then 1 April, then 31 March.
        ' In December, DateAdd rolls into January of the next year, so the result is 31 December.
        mDate1 = DateSerial(sYear, sMonth, 1)
        mDate2 = DateAdd("m", 1, mDate1)
        mCp = DateAdd("d", -1, mDate2)
        sDateTo.Value = CDate(mCp)

    End Sub


End Class
