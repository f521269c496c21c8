' Sets up the quick-quote form and fills its product search grid. On load it fills the client and
' family combos from data files, defines the columns of DT1 and DT4, names a temporary quote after
' a random "OT" number and fixes the number formats of the price editors. Choosing a family in
' sGen, or pressing Enter in it, sets mQuickFilter to "Fam" and runs xShowProducts, which copies
' the product records whose key starts with the family code into DT1 and binds it to GridProds.
' Every file read follows the same order: XUSE, sx_SetOrder, sx_GoTop or sx_Seek, sx_Skip until
' sx_Eof, then sx_Close, with each routine opening and closing its own file.
Option Explicit On

Imports System.Math
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.Office.Interop
Imports VB = Microsoft.VisualBasic
Imports Infragistics.Shared
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.CalcEngine
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Documents.Excel
Imports System.Data.Odbc
Imports GARTAREL.DranovikX
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.FileIO
Imports System.Xml.Serialization
Imports System.Data.SqlClient
Imports System.Object
Imports Rebex.Net
Imports VFPToolkitNET
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports PureComponents
Imports Apollo.ApolloAPI

Partial Public Class PCFPRO_SpeedQuote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Path of the temporary quote, built on load from mTempFolder plus the "OT" number.
    ''' </summary>
    Dim w_file1 As String
    ''' <summary>
    ''' mRandom is typed String but holds the random number, so "OT" &amp; mRandom yields text such
    ''' as "OT4821".
    ''' </summary>
    Dim mRandom, mOTNum As String
    Dim mOTLoad, mOTSave As Boolean
    Dim mOrcCliCode As String
    ''' <summary>
    ''' Set to "+" on load; nothing else in this file reads it.
    ''' </summary>
    Dim mIvaTp As String

    Private Sub PCFPRO_SpeedQuote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim X As Object

        'Cliente
        sOrcCliCode.Items.Clear()
        ' Both client combos get the same "code name" entries in NORVALIA1 order, read in one pass
        ' over the file.
        sCli2.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        ' The walk ends when sx_Eof stops returning 0; an empty file leaves both combos empty.
        While sx_Eof() = 0
            sOrcCliCode.Items.Add(sx_GetString("C_CLIENT") & " " & sx_GetString("C_NAME"))
            sCli2.Items.Add(sx_GetString("C_CLIENT") & " " & sx_GetString("C_NAME"))
            sx_Skip(1)
        End While
        sx_Close()
        ' The main client combo shows 50 rows at once and the secondary one 25, but both hold
        ' every client.
        sOrcCliCode.MaxDropDownItems = 50
        sCli2.MaxDropDownItems = 25


        'Maximo por tipoPRO
        XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sx_GoTop()
        While sx_Eof() = 0
            ' Each family entry starts with F_CODE, and xShowProducts later takes its first four
            ' characters as the search key.
            X = sx_GetString("F_CODE") & " " & sx_GetString("F_NAME")
            Me.sGen.Items.Add(X)
            sx_Skip(1)
        End While
        sx_Close()
        sGen.MaxDropDownItems = 50

        'Para a tabela com os produtos da procura
        Dim w_Column1 = New DataColumn("Produto", GetType(System.String))
        ' DT1 feeds GridProds: code, name, stock, six sale prices and the record number used to
        ' find the row again.
        w_Column1.MaxLength = 16
        DT1.Columns.Add(w_Column1)
        w_Column1 = New DataColumn("Nome", GetType(System.String))
        w_Column1.MaxLength = 35
        DT1.Columns.Add(w_Column1)
        w_Column1 = New DataColumn("Stock", GetType(System.Double))
        DT1.Columns.Add(w_Column1)
        w_Column1 = New DataColumn("Preço1", GetType(System.Double))
        DT1.Columns.Add(w_Column1)
        w_Column1 = New DataColumn("Preço2", GetType(System.Double))
        DT1.Columns.Add(w_Column1)
        w_Column1 = New DataColumn("Preço3", GetType(System.Double))
        DT1.Columns.Add(w_Column1)
        w_Column1 = New DataColumn("Preço4", GetType(System.Double))
        DT1.Columns.Add(w_Column1)
        w_Column1 = New DataColumn("Preço5", GetType(System.Double))
        DT1.Columns.Add(w_Column1)
        w_Column1 = New DataColumn("Preço6", GetType(System.Double))
        DT1.Columns.Add(w_Column1)
        w_Column1 = New DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(w_Column1)

        ' Propriedades da grid para permitir layout
        w_Column1 = New DataColumn("Nome", GetType(System.String))
        ' DT4 only gets its columns here; no code in this file adds rows to it.
        w_Column1.MaxLength = 210
        DT4.Columns.Add(w_Column1)
        w_Column1 = New DataColumn("Data", GetType(System.DateTime))
        DT4.Columns.Add(w_Column1)
        w_Column1 = New DataColumn("Docum", GetType(System.String))
        w_Column1.MaxLength = 110
        DT4.Columns.Add(w_Column1)
        w_Column1 = New DataColumn("Quant", GetType(System.Double))
        DT4.Columns.Add(w_Column1)
        w_Column1 = New DataColumn("Preço", GetType(System.Double))
        DT4.Columns.Add(w_Column1)
        w_Column1 = New DataColumn("Código", GetType(System.String))
        w_Column1.MaxLength = 80
        DT4.Columns.Add(w_Column1)
        w_Column1 = New DataColumn("Recno", GetType(System.Double))
        DT4.Columns.Add(w_Column1)


        'Nr. aleatório
        Randomize()
        ' Rnd returns a value in [0, 1), so the number runs from 0 to 100000; a draw of 0.04821
        ' gives 4821 and "OT4821".
        mRandom = CInt(Rnd() * 100000)
        mOTNum = "OT" & mRandom
        ' The temporary file name has no extension and sits directly in mTempFolder.
        w_file1 = mTempFolder & mOTNum
        NicePanel6.HeaderText = "Orçamento Temporário " & mOTNum
        NicePanel6.Refresh()
        ' Called only after w_file1 and the panel title hold the new OT number.
        xCriaTemp()
        mOTLoad = False
        mOTSave = False
        NicePanel7.Hide()

        'Drop no 1o painel
        NicePanel1.AllowDrop = True

        'Dimensionar o combo Cliente
        sOrcCliCode.DropDownListWidth = 400

        'Casas decimais na preparação orçamento
        sUnit.NumberDetectRegionalOptions = False
        ' With regional detection off, each editor uses mDecSym as decimal symbol, mDecSep as
        ' grouping symbol and mDec decimals; the four editors are set up the same way.
        sUnit.NumberDigitGroupingSymbol = "~"
        sUnit.NumberDecimalSymbol = mDecSym
        sUnit.NumberDigitGroupingSymbol = mDecSep
        sUnit.NumberOfDecimalDigits = mDec
        sUnitCom.NumberDetectRegionalOptions = False
        sUnitCom.NumberDigitGroupingSymbol = "~"
        sUnitCom.NumberDecimalSymbol = mDecSym
        sUnitCom.NumberDigitGroupingSymbol = mDecSep
        sUnitCom.NumberOfDecimalDigits = mDec
        sCusto.NumberDetectRegionalOptions = False
        sCusto.NumberDigitGroupingSymbol = "~"
        sCusto.NumberDecimalSymbol = mDecSym
        sCusto.NumberDigitGroupingSymbol = mDecSep
        sCusto.NumberOfDecimalDigits = mDec
        sTotal.NumberDetectRegionalOptions = False
        sTotal.NumberDigitGroupingSymbol = "~"
        sTotal.NumberDecimalSymbol = mDecSym
        sTotal.NumberDigitGroupingSymbol = mDecSep
        sTotal.NumberOfDecimalDigits = mDec

        'Maximizar form
        Me.WindowState = FormWindowState.Maximized

        'IVA para Moçambique Excel
        mIvaTp = "+"
        ' The file box and its load button start hidden.
        sFile.Visible = False
        btnLoadTemp.Visible = False

        ' Runs last, after the temporary quote name exists.
        xLoadTempLista()
    End Sub


    ''' <summary>
    ''' Any mTypeSearch other than "Fam", "Gen" or "Nom" sets no order, so the seek uses whatever
    ''' order the file opens with.
    ''' </summary>
    Function xOpenProds(mTypeSearch) '(sinal de 'product')
        ' A blank or all-space code stops here before any file is opened.
        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um código", MsgBoxStyle.Exclamation)
            sProduct.Focus()
            Exit Function
        Else
            XUSE(fPCFPRO, "SHARE")
            Select Case mTypeSearch
                Case "Fam"
                    sx_SetOrder(sx_TagArea("PCFPRO1"))
                Case "Gen"
                    sx_SetOrder(sx_TagArea("PCFPRO4"))
                Case "Nom"
                    sx_SetOrder(sx_TagArea("PCFPRO2"))
            End Select
            ' This seek only checks that a match exists; the file is closed again, and
            ' xShowProducts searches by sGen.Text and mQuickFilter, not sProduct.
            sx_Seek(Trim(sProduct.Text))
            If sx_Eof() = True Then
                sx_Close()
                MsgBox("Não existem produtos para essa selecção", MsgBoxStyle.Exclamation)
                Exit Function
            Else
                sx_Close()
                xShowProducts()
            End If
        End If
    End Function

    ''' <summary>
    ''' Fills DT1 from the products file. The key is taken from the family combo text, and the order
    ''' is chosen by mQuickFilter.
    ''' </summary>
    Function xShowProducts()
        DT1.Clear()
        XUSE(fPCFPRO, "SHARE")
        Select Case mQuickFilter
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        ' The first four characters of the family entry are the prefix; "AB12 Tintas" gives W1 =
        ' "AB12" and W2 = 4.
        Dim W1 = Trim(Mid(sGen.Text, 1, 4))
        Dim W2 = Len(W1)
        Dim W0 = ""
        ' After the seek, W0 takes the same number of leading characters from the field matching
        ' the chosen order, so the loop runs only while records share the prefix.
        sx_Seek(W1)
        Select Case mQuickFilter
            Case "Fam"
                W0 = Mid(sx_GetString("P_PRODUCT"), 1, W2)
            Case "Gen"
                W0 = Mid(sx_GetString("P_REF_GEN"), 1, W2)
            Case "Nom"
                W0 = Mid(sx_GetString("P_NAME"), 1, W2)
        End Select

        ' If sGen is blank, W2 is 0 and Mid returns "" for every record, so the loop copies every
        ' record from the seek position to the end of the file.
        Do While (W1 = W0) And Not sx_Eof()
            Dim w_prcode = sx_GetString("P_PRODUCT")
            Dim w_prname = sx_GetString("P_NAME")
            Dim w_preco = sx_GetDouble("P_VEN1E")           'já com o iva normal

            Dim w_Row As DataRow
            w_Row = DT1.NewRow()
            w_Row("Produto") = sx_GetString("P_PRODUCT")
            w_Row("Nome") = Trim(sx_GetString("P_NAME"))
            ' Stock shown is the initial stock plus the stock quantity field.
            w_Row("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            ' For this one mContrib value all six prices are shown multiplied by 1000; any other
            ' value shows them unchanged.
            If Trim(Dranovik1.mContrib) = "123456789" Then
                w_Row("Preço1") = sx_GetDouble("P_VEN1E") * 1000
                w_Row("Preço2") = sx_GetDouble("P_VEN2E") * 1000
                w_Row("Preço3") = sx_GetDouble("P_VEN3E") * 1000
                w_Row("Preço4") = sx_GetDouble("P_VEN4E") * 1000
                w_Row("Preço5") = sx_GetDouble("P_VEN5E") * 1000
                w_Row("Preço6") = sx_GetDouble("P_VEN6E") * 1000
            Else
                w_Row("Preço1") = sx_GetDouble("P_VEN1E")
                w_Row("Preço2") = sx_GetDouble("P_VEN2E")
                w_Row("Preço3") = sx_GetDouble("P_VEN3E")
                w_Row("Preço4") = sx_GetDouble("P_VEN4E")
                w_Row("Preço5") = sx_GetDouble("P_VEN5E")
                w_Row("Preço6") = sx_GetDouble("P_VEN6E")
            End If
            ' The record number lets a grid row be tied back to its file record.
            w_Row("Recno") = sx_RecNo()
            DT1.Rows.Add(w_Row)
            sx_Skip(1)
            ' At end of file W0 keeps its old value, and the Not sx_Eof test ends the loop.
            If Not sx_Eof() Then
                Select Case mQuickFilter
                    Case "Fam"
                        W0 = Mid(sx_GetString("P_PRODUCT"), 1, W2)
                    Case "Gen"
                        W0 = Mid(sx_GetString("P_REF_GEN"), 1, W2)
                    Case "Nom"
                        W0 = Mid(sx_GetString("P_NAME"), 1, W2)
                End Select
            End If
        Loop

        sx_Close()
        ' DT1 is the same table object every time, only cleared and refilled, so the binding
        ' passes through Nothing before DT1 is attached again.
        GridProds.DataSource = Nothing 'MUITO IMPORTANTE MANTER ASSIM
        GridProds.DataSource = DT1

        GridProds.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
        GridProds.Focus()

        'primeira linha disponível
        If GridProds.Rows.Count > 0 Then
            GridProds.ActiveRow = GridProds.Rows(0)
            GridProds.Rows(0).Selected = True
        End If

        'Permitir drop
        NicePanel1.AllowDrop = True
    End Function

    ''' <summary>
    ''' Toggles the client combo between its narrow (mWid1) and wide (mWid2) widths, then reloads
    ''' its list in the order that fits the new width.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        If sOrcCliCode.Width = mWid1 Then
            sOrcCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
            ' Widening moves the toggle button to mRig and fills the combo with 43 spaces;
            ' narrowing is left to xPosCli.
            sOrcCliCode.Value = Space(43)
        Else
            xPosCli()
            sGen.Focus()
        End If

        sOrcCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        ' This is tested after the toggle above, so the new width decides the list order: client
        ' code first (NORVALIA1) when narrow, client name first (NORVALIA2) when wide.
        If sOrcCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            While sx_Eof() = 0
                ' Unlike the load list, code and name are joined here with no space between them.
                sOrcCliCode.Items.Add(sx_GetString("C_CLIENT") & sx_GetString("C_NAME"))
                sx_Skip(1)
            End While
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            While sx_Eof() = 0
                sOrcCliCode.Items.Add(sx_GetString("C_NAME") & sx_GetString("C_CLIENT"))
                sx_Skip(1)
            End While
        End If
        sx_Close()
    End Sub

    ''' <summary>
    ''' Committing a family from the list always searches by family, whatever mQuickFilter held
    ''' before.
    ''' </summary>
    Private Sub sGen_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sGen.SelectionChangeCommitted
        mQuickFilter = "Fam"
        xShowProducts()
    End Sub

    Private Sub sGen_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sGen.Enter
        'Mostrar Cliente
        sOrcCliCode.Value = mOrcCliCode
        If sOrcCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    Private Sub sGen_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sGen.KeyPress
        ' Keys.Enter is 13, the carriage return, so pressing Enter in sGen runs the same family
        ' search as choosing from the list.
        If Asc(e.KeyChar) = Keys.Enter Then
            mQuickFilter = "Fam"
            xShowProducts()
        End If
    End Sub

    Private Sub btnClearItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearItem.Click
        xClearItem()
        GridProds.Focus()
    End Sub

    ''' <summary>
    ''' Resets the item entry fields for a new line: quantity goes back to 1, the delivery date to
    ''' today, text fields to blank and all amounts, discounts and prices to 0.
    ''' </summary>
    Function xClearItem()
        sProduct.Text = ""
        sDesc1.Text = ""
        sQuant.Text = 1
        sUnit.Text = 0
        sDesct1.Text = 0
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        sDesctGlob.Text = 0
        sUnitCom.Text = 0
        sCusto.Text = 0
        sPrazoEnt.Text = 0
        sPrazoEntDt.Text = Today()
        sObsInt.Text = ""
        sObsExt.Text = ""
        P1.Text = 0
        P2.Text = 0
        P3.Text = 0
        P4.Text = 0
        P5.Text = 0
        P6.Text = 0
        sSemDesc.Text = 0
        sDesconto.Text = 0
        sComDesc.Text = 0
        sLucro.Text = 0
    End Function

End Class
