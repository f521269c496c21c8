' Records inventory count entries through a form. Typing a product code prefix fills a grid with
' the matching products, their stock and average cost. Double-clicking a row reloads that product
' by record number into the entry fields and enables saving. Save appends one record to the
' inventory table and clears the fields for the next entry, keeping the date and location.
' mCanSave ties the steps together, so each append needs a fresh grid pick.
#Region "Imports"
Imports Apollo.ApolloAPI  'utilização obrigatória em todas as Class do Apollo

Imports System.Data

#End Region

Public Class PCFINV_Add_Item

    ''' <summary>
    ''' Set only by a grid double-click and cleared after each append, so Save works once per picked
    ''' product.
    ''' </summary>
    Dim mCanSave As Boolean
    ''' <summary>
    ''' Columns are defined once at load; each change of the product code clears and refills the
    ''' rows.
    ''' </summary>
    Dim DT1 As New DataTable("Produtos")
    ''' <summary>
    ''' Stock of the picked product, computed as initial plus quantity fields and written to I_STOCK
    ''' on save.
    ''' </summary>
    Dim mStock As Double
    Dim mDate As Date


    Private Sub PCFINV_Add_Item_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Grid 1
        '////////////////////////////////////////////////////////////////////
        Dim mCodigo As New DataColumn("Produto", GetType(System.String))
        mCodigo.MaxLength = 16   '16 bytes
        DT1.Columns.Add(mCodigo)

        Dim mNome As New DataColumn("Nome", GetType(System.String))
        mNome.MaxLength = 35   '35 bytes
        DT1.Columns.Add(mNome)

        Dim mStk As New DataColumn("Stock", GetType(Double))
        DT1.Columns.Add(mStk)

        Dim mPMC As New DataColumn("PMC", GetType(Double))
        DT1.Columns.Add(mPMC)

        ' Kept so a double-click can jump straight to the product record without seeking by code
        ' again.
        Dim mRecno As New DataColumn("Recno", GetType(Int32))
        DT1.Columns.Add(mRecno)

        'Grid 2
        '//////////////////////////////////////////////////////////////////
        sQuant.NumberDetectRegionalOptions = False      'APOLLO 10
        ' Quantity is entered as a whole number, while the unit value uses mDec decimals.
        sQuant.NumberOfDecimalDigits = 0

        sUnit.NumberDetectRegionalOptions = False      'APOLLO 10
        sUnit.NumberOfDecimalDigits = mDec

        '//////////////////////////////////////////////////////////////////
        mDate = Today
        sDate.Text = mDate
        '///////////////////////////////////////////////////////////////////
        sProd.Focus()

    End Sub


    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        Me.Dispose()

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        If mCanSave = True Then

            ' Opened read-write only for this append and closed right after, so the table is not
            ' held between entries.
            XUSE(fPCFINV, "RW")         '11a Dimensão
            sx_AppendBlank()

            sx_PutString("I_PRODUCT", sProd.Text)
            sx_PutString("I_NAME", sProdName.Text)
            sx_PutDouble("I_STOCK", mStock)
            sx_PutDouble("I_QUANT", sQuant.Text)
            sx_PutDouble("I_UNIT", sUnit.Text)
            sx_PutString("I_MOEDA", "EUR")
            sx_PutDouble("I_DESCT", sDesct.Text)
            sx_PutDateString("I_DATE", sDate.Text)
            ' The time comes from the clock at the moment of saving, not from the date field.
            sx_PutString("I_TIME", Now.ToString("HH:mm:ss"))
            sx_PutString("I_COMMENTS", sObs.Text)
            sx_PutString("I_LOC", sLocal.Text)
            sx_PutString("I_OPER", mOperID)

            sx_Close()
            mCanSave = False

            ' Remembers the date as typed, so the next entry starts with the same date instead of
            ' today.
            mDate = sDate.Text

            sProd.Text = ""
            sProdName.Text = ""
            sQuant.Text = 0
            sUnit.Text = 0
            sDesct.Text = 0
            sObs.Text = ""
            sLocal.Text = sLocal.Text
            sDate.Text = mDate

            sProd.Focus()

        Else

            MsgBox("Nada para fazer Save", vbExclamation)


        End If


    End Sub

    '-----------------------------------------------------------------------------------
    Private Sub sProd_Leave(sender As Object, e As EventArgs) Handles sProd.Leave

    End Sub
    '-----------------------------------------------------------------------------------
    Private Sub sProd_Change(sender As Object, e As EventArgs) Handles sProd.Change

        ' A blank code leaves the grid as it was.
        If Trim(sProd.Text) <> "" Then

            DT1.Clear()   'Clear a tabela para receber novos elementos

            XUSE(fPCFPRO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            ' The seek positions on the first record whose code starts with the typed text, and
            ' the loop walks forward from there. For "AB1", mSeek is 3, so each record's first
            ' three code characters are compared with "AB1" until one differs or the file ends.
            sx_Seek(Trim(sProd.Text))

            Dim mSeek, mComp, mCodigo, mNome, mPrice As Object

            mSeek = Len(Trim(sProd.Text))
            mComp = Mid(sx_GetString("P_PRODUCT"), 1, mSeek)

            While mComp = Trim(sProd.Text) And sx_Eof() = False

                Dim NewRow As DataRow = DT1.NewRow         'Tratar o Codido
                mCodigo = sx_GetString("P_PRODUCT")
                mNome = sx_GetString("P_NAME")
                mPrice = sx_GetDouble("P_VEN1E")
                NewRow.Item("Produto") = sx_GetString("P_PRODUCT")
                NewRow.Item("Nome") = sx_GetString("P_NAME")
                ' Current stock is initial plus quantity, for example 10 and 5 give 15.
                NewRow.Item("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
                NewRow.Item("PMC") = sx_GetDouble("P_EPMC")
                NewRow.Item("Recno") = sx_RecNo()
                DT1.Rows.Add(NewRow)
                sx_Skip(1)
                mComp = Mid(sx_GetString("P_PRODUCT"), 1, mSeek)

            End While

            sx_Close()

            Grid1.DataSource = DT1


            Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.Blue

            Grid1.Focus()
            ' The first match is made active so a double-click works without moving the selection.
            If Grid1.Rows.Count > 0 Then
                Grid1.ActiveRow = Grid1.Rows(0)
                Grid1.Rows(0).Selected = True
            End If

        End If


    End Sub

    Private Sub Grid1_DoubleClick(sender As Object, e As EventArgs) Handles Grid1.DoubleClick

        If Grid1.ActiveRow Is Nothing Then Exit Sub

        Dim mActiveRow As Object
        Dim mRecno As String

        mActiveRow = Grid1.ActiveRow.Index
        ' The record number is read as cell text and handed to sx_Go to reposition on that exact
        ' product.
        mRecno = Grid1.Rows(mActiveRow).Cells("Recno").Text
        sProd.Text = Grid1.Rows(mActiveRow).Cells("Produto").Text   '0 primeira Coluna

        Dim Name As Object

        XUSE(fPCFPRO, "SHARE")

        sx_Go(mRecno)


        mProduct = sx_GetString("P_PRODUCT")
        Name = sx_GetString("P_NAME")
        mUnit = sx_GetDouble("P_EPMC")
        mStock = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")

        sx_Close()

        sProd.Text = mProduct
        sProdName.Text = Name
        sUnit.Text = mUnit
        ' The quantity starts at the stock on record, so the operator only edits it when the count
        ' differs.
        sQuant.Text = mStock

        ' Only this path enables Save.
        mCanSave = True
        sQuant.Focus()
    End Sub

End Class
