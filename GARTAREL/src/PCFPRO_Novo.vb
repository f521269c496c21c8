' A dialog that adds one new product record to the product file. On load it fills the VAT-rate
' picker, sets the number formatting for the price field and picks a default option. On save it
' checks the code and name, then seeks the code in the index. It appends a locked blank record
' only when the code is not found. A successful save commits, closes the file and disposes the
' form, while a duplicate code closes the file and leaves the form open for correction. Arrow keys
' and Enter move focus, and Escape closes the dialog.
Option Explicit On

Imports Apollo.ApolloAPI

Public Class PCFPRO_Novo
    Private Sub PCFPRO_Novo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call xSetTooltips()

        sTaxaIva.AllHeaderCaptions = "Taxas de IVA"
        sTaxaIva.MaxVisible = 4
        '---------------------------------------------------------------------------------------------------------------

        Dim iva_arr(4) As String, i As Integer
        ' CompareTo returns zero or more when today is the same as or later than mIva7Changed.
        ' That date itself and later days get 23 as the top rate and default, and any earlier day
        ' gets 21.
        If Today.CompareTo(mIva7Changed) >= 0 Then
            '' default iva
            iva_arr(0) = 0
            iva_arr(1) = 6
            iva_arr(2) = 13
            iva_arr(3) = 23
            sTaxaIva.EditText = 23
        Else
            iva_arr(0) = 0
            iva_arr(1) = 6
            iva_arr(2) = 13
            iva_arr(3) = 21
            sTaxaIva.EditText = 21
        End If

        ' Only slots 0 to 3 are filled, giving four rows in column 0. This matches MaxVisible, so
        ' all rates show without scrolling.
        For i = 0 To 3
            sTaxaIva.AddRow()
            sTaxaIva.ItemText(i, 0) = iva_arr(i)
        Next i

        '---------------------------------------------------------------------------------------------------------------


        sVen1E.NumberDetectRegionalOptions = False
        sVen1E.NumberDigitGroupingSymbol = "~"
        ' Regional detection is off, so the symbols and the number of decimals come from the
        ' shared mDecSym, mDecSep and mDec values.
        sVen1E.NumberDecimalSymbol = mDecSym
        sVen1E.NumberDigitGroupingSymbol = mDecSep
        sVen1E.NumberOfDecimalDigits = mDec

        ' The material/service choice starts at index 0, which save maps to "P".
        sMatSer.CheckedIndex = 0

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim X_PRODUCT, X_NAME, X_REF, X_DATE, X_VEN1E, X_WARN, x_ivatp As Object
        Dim X_CABO, X_MATSER, X_IVA As Object

        X_PRODUCT = Trim(sProduct.Text)
        If Len(Trim(X_PRODUCT)) = 0 Then
            MsgBox("Código de Produto tem de ser entrado", MsgBoxStyle.Exclamation)
            Exit Sub
        Else
            ' The length must match mProdlen exactly. With mProdlen of 8, both "ABC" and a
            ' ten-character code are rejected and nothing is written.
            If Len(Trim(X_PRODUCT)) <> mProdlen Then
                MsgBox("Código de Produto tem de ter " & mProdlen & " caracteres", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        End If

        X_NAME = Trim(sDescr1.Text)
        If Len(Trim(X_NAME)) = 0 Then
            MsgBox("Nome do Produto tem de ser entrado", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        X_REF = Trim(sRef.Text)
        X_VEN1E = sVen1E.Text
        ' Save reads the text of the rate box. A value not in the four rows is accepted as long as
        ' CDbl can convert it.
        X_IVA = CDbl(sTaxaIva.EditText)

        ' Opens the product file for read-write and seeks the code on the PCFPRO1 tag. Eof after
        ' the seek means no record has this code.
        Call XUSE(fPcfPro, "RW")
        Call sx_SetOrder(sx_TagArea("PCFPRO1"))
        Call sx_Seek(X_PRODUCT)
        If sx_Eof() Then
            Call sx_AppendBlank()
            ' The new record is locked before any field is written, and it stays locked until the
            ' commit below.
            Call sx_Rlock(sx_RecNo)
            Call sx_PutString("P_PRODUCT", CStr(X_PRODUCT))
            Call sx_PutString("P_NAME", CStr(X_NAME))
            Call sx_PutString("P_REF", CStr(X_REF))
            Call sx_PutDouble("P_VEN1E", CDbl(X_VEN1E))
            Call sx_PutDouble("P_IVA", CDbl(X_IVA))
            Call sx_PutString("P_WARN", CStr(sAvisos.Text))

            '' NOVOS CAMPOS PCFPRO PARA GESTAO DE BOBINAS E DE MATERIAIS/SERVICOS/OUTROS_
            If sCabo.Checked Then
                Call sx_PutString("P_CABO", "S")
            Else
                Call sx_PutString("P_CABO", "N")
            End If

            ' Option index 0, 1 and 2 give P, S and O.
            If sMatSer.CheckedIndex = 0 Then
                X_MATSER = "P"
            ElseIf sMatSer.CheckedIndex = 1 Then
                X_MATSER = "S"
            ElseIf sMatSer.CheckedIndex = 2 Then
                X_MATSER = "O"
            End If

            ''--------------------------------------------------------------------------------------------
            'ALTERADO O CODIGO --  DIA 18 DE NOV.2015
            Call sx_PutDateString("P_DATE", CStr(Today))
            Call sx_PutString("P_IVA_TP", "+")
            ' TAXA DE IVA ESCOLHIDA
            Call sx_PutDouble("P_IVA", CDbl(X_IVA))
            ''----------------------------------------------------------------------------------------------
            Call sx_PutString("P_MATSER", CStr(X_MATSER))
            ' ALTERADO O CODIGO -- DIA 11 DE NOV. 2015
            Call sx_PutString("P_MODO", "EUR")
            Call sx_PutString("P_STK_MOE", "EUR")
            ' --------------------------------------------

            Call sx_Commit()
            ' Closing only after the commit keeps the written fields. Dispose then ends the
            ' dialog, so each form saves one product.
            Call sx_Close()
            MsgBox("Produto adicionado ao ficheiro", MsgBoxStyle.Information)
            Me.Dispose()
        Else
            ' The file is closed on a duplicate as well, so the next save attempt can reopen it
            ' through XUSE.
            Call sx_Close()
            MsgBox("Produto já existe", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub PCFPRO_Novo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Down and Enter send Tab to move focus forward, and Up sends Shift+Tab to move it back.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Return Then
            SendKeys.Send("{TAB}")
            Exit Sub
        End If
        If e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
            Exit Sub
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
            Exit Sub
        End If
        ' Any other key is passed on to xSetKey.
        Call xSetKey(e.KeyCode)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Builds the help text for each input and attaches it through ToolTip1. It is called once from
    ''' the load handler and returns no value.
    ''' </summary>
    Function xSetTooltips()
        Dim xTip1, xTip2, xTip3, xTip4, xTip5, xTip6, xTip7 As Object
        xTip1 = "O código pelo qual o novo produto será identificado pelo Lasernet." & vbNewLine & "Não pode ser igual a um código já existênte." & vbNewLine & _
                "Tem de obedecer ao que é indicado em «Comprimento" & vbNewLine & "do Código de Produto» na PARAMETRIZAÇÃO DO SISTEMA (5 a 12 caracteres)"
        xTip2 = "O nome do produto. Na ficha de produto existem campos" & vbNewLine & "adicionais para nome do produto em língua estrangeira," & vbNewLine & _
                "código de barras, até seis preços de venda, etc. etc." & vbNewLine & "Caso assim o deseje complete a informação sobre o" & vbNewLine & "novo produto mais tarde."
        xTip3 = "O código de produto do Fornecedor. O Lasernet permite a identificação" & vbNewLine & "dos produtos por qualquer código que, de forma única, identifique o" & vbNewLine & _
                "produto"
        xTip4 = "Taxa de IVA"
        xTip5 = "Preço de Venda 1"
        xTip6 = "Indicar se se trata de um produto tipo cabo." & vbNewLine & "Esta informação é necessária, caso pretenda fazer" & vbNewLine & _
                "gestão de bobines. Caso contrário deixe em branco"
        xTip7 = "Um pequeno texto que é mostrado ao Operador" & vbNewLine & "sempre que este produto é usado pelo Lasernet" & vbNewLine & _
                "Deixe em branco caso não pretenda a emissão de «Avisos»"

        ToolTip1.SetToolTip(sProduct, xTip1)
        ToolTip1.SetToolTip(sDescr1, xTip2)
        ToolTip1.SetToolTip(sRef, xTip3)
        ToolTip1.SetToolTip(sTaxaIva, xTip4)
        ToolTip1.SetToolTip(sVen1E, xTip5)
        ToolTip1.SetToolTip(sCabo, xTip6)
        ToolTip1.SetToolTip(sAvisos, xTip7)
    End Function
End Class
