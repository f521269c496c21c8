' Reserves the next transformation number from the counter record in fPCFCNF, and retries until
' that number is not yet in the fPCFTRA index. It then loads the source structure's items into
' Grid1, scaled by the entered quantity. Show_Data rebuilds the grid on load and after each
' quantity change, and btnApply_Click reads the grid back by column position, so the column layout
' set by Show_Data is the one apply expects. Applying writes one header record, then one movement
' per grid row, and updates stock for each row. btnReturn instead tries to hand the reserved
' number back to the counter.
Imports Apollo.ApolloAPI

Public Class PCFPRO_Fabrico_Aplica_Transformação
    Private mEstrutura As String
    Private mTransNum As String

    Private Sub PCFPRO_Fabrico_Aplica_Transformação_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim mNext As Object
        Dim mNum As Object
        Dim mNumber As Object

        ' Each pass advances the stored counter before testing the number, so a number already in
        ' use is still consumed and the next pass tries the one after it. The loop ends only when
        ' the seek misses.
        While True
            XUSE(fPCFCNF, "RW")
            sx_GoTop()
            mNext = sx_GetString("R_TRANSNUM")
            If Len(Trim(mNext)) = 0 Then mNext = "XXT0000"

            'separa a parte numérica
            mNum = CInt(Mid$(mNext, 4, 5))
            ' Keeps the three-character prefix and writes the successor as five digits by adding
            ' 100001 and dropping the leading 1. A blank counter becomes "XXT0000", whose digits
            ' give 0, so 100001 yields "XXT00001"; "ABC00041" yields "ABC00042".
            mNumber = Mid$(mNext, 1, 3) & Mid$(100001 + mNum, 2, 5)

            sx_Rlock(sx_RecNo())
            sx_PutString("R_TRANSNUM", mNumber)
            sx_Commit()
            sx_Close()

            XUSE(fPCFTRA, "SHARE") 'TRAN1
            sx_SetOrder(sx_TagArea("PCFTRA1"))
            sx_Seek(mNumber)
            ' Eof after the seek means no header carries this number yet, so the number is kept
            ' for this form.
            If sx_Eof() = True Then
                mTransNum = mNumber
                sx_Close()
                Exit While
            Else
                sx_Close()
                mMsg = "Número de Transformação já existe: " + mNumber
                MsgBox(mMsg, MsgBoxStyle.Exclamation)
            End If
        End While


        'Texto da estrutura de onde provem
        XUSE(fPCFTRS, "SHARE")
        ' mPointerG1 is used as a record number, not a key, so the structure record is reached
        ' directly.
        sx_Go(mPointerG1)
        mEstrutura = sx_GetString("T_IDENT")
        Dim mDescr As Object = sx_GetString("T_DESCR")
        sx_Close()

        sTransf.Text = mTransNum
        sDateTransf.Text = Today
        sNomeTransf.Text = mDescr
        ' Starting at 1 makes the first Show_Data list the structure's own quantities unscaled.
        sQuant.Text = 1
        sQuant.Focus()

        Show_Data()
    End Sub

    ''' <summary>
    ''' Hands back the reserved number by stepping the stored counter down by one. "ABC00042" gives
    ''' 100041 and becomes "ABC00041". A counter that another form has moved on since is left as it is.
    ''' </summary>
    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        'Descobre o próximo numero
        XUSE(fPCFCNF, "RW")
        sx_GoTop()
        ' The counter record is locked before it is read, so the comparison and decrement below
        ' work on its current value.
        sx_Rlock(sx_RecNo())
        Dim mNext As String = sx_GetString("R_TRANSNUM")

        'separa a parte numérica
        Dim mNum As Object = CInt(Mid$(mNext, 4, 5))
        Dim mNumber As Object = Mid$(mNext, 1, 3) & Mid$(100001 + mNum - 2, 2, 5)

        If Trim(mNext) = Trim(sTransf.Text) Then sx_PutString("R_TRANSNUM", mNumber) 'actualiza o próximo numero da Transformação
        sx_Close()

        Me.Dispose()
    End Sub

    Private Sub btnApply_Click(sender As Object, e As EventArgs) Handles btnApply.Click

        If Len(Trim(sNomeTransf.Text)) = 0 Then
            MsgBox("Por favor, dê um nome à transformação", MsgBoxStyle.Exclamation)
            sNomeTransf.Focus()
            Exit Sub
        End If

        ' Row 0 is the header row, so a count of 1 means there are no product lines.
        If Grid1.Rows.Count <= 1 Then
            MsgBox("Transformação sem produtos.", MsgBoxStyle.Exclamation)
            sNomeTransf.Focus()
            Exit Sub
        End If

        mNumber = sTransf.Text
        Dim mLoc As Object = "A"
        Dim mDate As Object = sDateTransf.Text

        'Grava o cabeçalho
        XUSE(fPCFTRA, "RW") 'TRAN1
        sx_SetOrder(sx_TagArea("PCFTRA1"))
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)
        sx_PutString("T_NUMBER", mNumber)
        sx_PutString("T_ORIGEM", mEstrutura)
        sx_PutString("T_DESCR", sNomeTransf.Text)
        sx_PutString("T_OPER", mOper)
        sx_PutDateString("T_DATE", mDate)
        sx_PutString("T_STATUS", "C")
        sx_PutDouble("T_QUANT", sQuant.Text)
        sx_Commit()
        sx_Close()

        'Grava os produtos
        mMov = XUSE(fPCFMOV, "RW") 'MOVS1
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        Dim i As Integer
        Dim mTotal As Object = Grid1.Rows.Count - 1
        Dim mProduct, mDescr, mQuant, mUnit, mStock As Object
        ' Rows 1 to Count-1 hold the data. Columns 1 to 5 are type, product, description, scaled
        ' quantity and unit, as laid out by Show_Data.
        For i = 1 To mTotal
            mType = Grid1.GetData(i, 1)
            mProduct = Grid1.GetData(i, 2)
            mDescr = Grid1.GetData(i, 3)
            mQuant = CDbl(Grid1.GetData(i, 4))
            mUnit = CDbl(Grid1.GetData(i, 5))

            sx_AppendBlank()
            sx_Rlock(sx_RecNo)

            ' Entrada maps to movement type 0 and Saída to 3, and the same code is passed to
            ' xUpdatePro as the stock type.
            If Trim(mType) = "Entrada" Then
                sx_PutString("A_TYPE", "0")
                mStock = "0"
            Else
                If Trim(mType) = "Saída" Then
                    sx_PutString("A_TYPE", "3")
                    mStock = "3"
                Else
                    MsgBox("Erro. Tipo inválido:" + mType, MsgBoxStyle.Critical)
                End If
            End If

            sx_PutString("A_DOC_TP", "A")
            sx_PutString("A_NUMBER", mNumber)
            sx_PutString("A_CLIENT", Space(8))
            sx_PutString("A_PRODUCT", mProduct)
            sx_PutString("A_DESC_1", mDescr)
            sx_PutDouble("A_QUANT", mQuant) ' the grid already holds the quantity times sQuant
            sx_PutDouble("A_UNIT", mUnit)
            sx_PutDouble("A_IVA", "0")
            sx_PutString("A_IVA_TP", "+")
            sx_PutDateString("A_DATE", mDate)
            sx_PutDateString("A_DATE_DOC", mDate)
            sx_PutDouble("A_CUSTOS", 0.0) 'não releva custo neste ajustamento
            sx_PutDouble("A_PMC", mUnit)
            sx_PutString("A_MOEDA", "EUR")
            sx_PutDouble("A_CAMBIO", 1.0)
            sx_PutString("A_TAXA", "C")
            sx_PutInteger("A_ROUND", mDec)
            sx_PutString("A_STATUS", "C")
            sx_PutString("A_STOCK_TP", "S")
            sx_PutString("A_LOC", mLoc)
            sx_PutString("A_UOPER", mOper)
            sx_PutString("A_UTERM", mTermId)
            sx_PutDateString("A_UDATE", Now.ToLongDateString)
            sx_PutString("A_UTIME", Now.ToShortTimeString)
            sx_PutString("A_UPROG", "W/TRF")

            'Actualizar stock
            xUpdatePro("Add", mProduct, mStock, mQuant, mLoc, mDate, 0, "")
            sx_Select(mMov) ' xUpdatePro closes the product table it opened
            sx_Commit()
        Next
        sx_Commit()
        sx_Close()

        MsgBox("Aplicou a transformação indicada", MsgBoxStyle.Information)
        Me.Dispose()

    End Sub


    Private Function Show_Data() As Object
        ' Cuts the grid back to its header row before refilling, so repeated calls never stack
        ' lines.
        Grid1.Rows.Count = 1
        Dim mCustTot As Object = 0

        XUSE(fPCFTRI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTRI1"))
        sx_Seek(mStruId)
        ' The seek lands on the structure's first item. The loop stops at the first record with
        ' another identifier, or at end of file.
        While sx_GetString("I_IDENT") = mStruId And sx_Eof() = False
            Dim mQuant As Object = sx_GetDouble("I_QUANT")
            mUnit = sx_GetDouble("I_UNIT")
            mCusto = mUnit * mQuant
            mCustTot = mCustTot + mCusto

            Dim mType As Object
            If sx_GetString("I_TYPE") = "I" Then mType = "Saída" Else mType = "Entrada"

            ' The leading tab leaves column 0 empty, so the data fill columns 1 to 5, which
            ' btnApply_Click reads.
            Dim mLine = vbTab
            mLine = mLine & mType & vbTab
            mLine = mLine & sx_GetString("I_PRODUCT") & vbTab
            mLine = mLine & sx_GetString("I_PROD_NM") & vbTab
            ' The shown quantity is the item quantity times the form quantity: an item quantity of
            ' 2.5 with sQuant at 4 shows 10.
            mLine = mLine & mQuant * sQuant.Text & vbTab
            mLine = mLine & mUnit & vbTab

            Grid1.AddItem(mLine)

            sx_Skip(1)
        End While
        sx_Close()

        Grid1.Focus()
        Return True

    End Function

    Private Sub sQuant_Change(sender As Object, e As EventArgs) Handles sQuant.Change
        ' Disabled while it is rebuilt, since every change of quantity redraws the whole list. A
        ' quantity that is no number leaves no lines, so Aplica refuses it.
        If Not IsNumeric(sQuant.Text) Then Grid1.Rows.Count = 1 : Exit Sub
        Grid1.Enabled = False
        Show_Data()
        Grid1.Enabled = True
    End Sub


End Class
