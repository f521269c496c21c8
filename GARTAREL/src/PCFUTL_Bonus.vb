''' <summary>
''' Form that writes a bonus value into the A_BONUS1 field of a supplier's movement records, chosen
''' by product-family prefix. On load it fills a supplier grid from the PCFFOR table, the ten family
''' combo boxes from PCFFAM codes, and the start date. The Run button calls xApplyBonus, which
''' checks the supplier and the first family. It then walks that supplier's type "1" movements in
''' PCFMOV through Apollo, filters them by date and document type, and stores the bonus of the
''' matching family on each record, counting the changes.
''' </summary>
Public Class PCFUTL_Bonus

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Each lookup table is opened and closed in turn, and the sx_ calls act on the area just
    ''' opened, so each Close must come before the next table is opened.
    ''' </summary>
    Private Sub PCFUTL_Bonus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim xErrorCode
        Dim xlCount

        xErrorCode = LasernetX.XUSE(Lasernet1.fPCFFOR, "SHARE")
        xErrorCode = Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFOR1"))

        ' The supplier grid shows 12 rows at a time. Each record adds one row, with the code in
        ' column 0 and the name in column 1.
        sSupplier.MaxVisible = 12

        xErrorCode = Apollo.ApolloAPI.sx_GoTop()
        xlCount = 0
        While Apollo.ApolloAPI.sx_Eof() = 0

            sSupplier.AddRow()
            sSupplier.ItemText(xlCount, 0) = Apollo.ApolloAPI.sx_GetString("F_SUPPLIER")
            sSupplier.ItemText(xlCount, 1) = Apollo.ApolloAPI.sx_GetString("F_NAME")
            ' xlCount is the index of the row just added, so it must advance once per AddRow.
            xlCount = xlCount + 1

            xErrorCode = Apollo.ApolloAPI.sx_Skip(1)

        End While
        xErrorCode = Apollo.ApolloAPI.sx_Close()

        ' All ten family combos are cleared and then get the same list of F_CODE values, so any
        ' slot can pick any family.
        sFam1.Items.Clear()
        sFam2.Items.Clear()
        sFam3.Items.Clear()
        sFam4.Items.Clear()
        sFam5.Items.Clear()
        sFam6.Items.Clear()
        sFam7.Items.Clear()
        sFam8.Items.Clear()
        sFam9.Items.Clear()
        sFam10.Items.Clear()

        xErrorCode = LasernetX.XUSE(Lasernet1.fPCFFAM, "SHARE")
        xErrorCode = Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFAM1"))
        xErrorCode = Apollo.ApolloAPI.sx_GoTop()
        While Apollo.ApolloAPI.sx_Eof() = 0
            Dim xFamilly = Apollo.ApolloAPI.sx_GetString("F_CODE")
            sFam1.Items.Add(xFamilly)
            sFam2.Items.Add(xFamilly)
            sFam3.Items.Add(xFamilly)
            sFam4.Items.Add(xFamilly)
            sFam5.Items.Add(xFamilly)
            sFam6.Items.Add(xFamilly)
            sFam7.Items.Add(xFamilly)
            sFam8.Items.Add(xFamilly)
            sFam9.Items.Add(xFamilly)
            sFam10.Items.Add(xFamilly)
            xErrorCode = Apollo.ApolloAPI.sx_Skip(1)
        End While
        xErrorCode = Apollo.ApolloAPI.sx_Close()

        ' The start date defaults to 1 January of the current year. The end date is left as the
        ' designer set it.
        sDateFrom.Value = DateSerial(Today.Year(), 1, 1)


    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel disposes the form without writing anything.
        Me.Dispose()
    End Sub

    Private Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRun.Click
        xApplyBonus()
    End Sub

    ''' <summary>
    ''' Returns early, after a message, when the supplier is blank or not found, or when the first
    ''' family is empty.
    ''' </summary>
    Public Function xApplyBonus()

        Dim xErrorCode
        ' Keys are fixed-width, so the code is trimmed, padded and cut to 8 characters, e.g.
        ' "AB12" becomes "AB12" plus four spaces.
        Dim xSupplier = Mid(Trim(sSupplier.EditText) + Space(8), 1, 8)
        Dim xFam1, xFam2, xFam3, xFam4, xFam5, xFam6, xFam7, xFam8, xFam9, xFam10
        Dim xFam1L, xFam2L, xFam3L, xFam4L, xFam5L, xFam6L, xFam7L, xFam8L, xFam9L, xFam10L

        Dim xSearch
        Dim xlCount, xItemQ
        Dim xReg, xChanged, xProduct, xChange, xBon

        ' A code of only spaces trims to nothing and pads back to eight spaces, so this catches an
        ' empty entry.
        If xSupplier = Space(8) Then
            MsgBox("Código de Fornecedor é necessário")
            Exit Function
        End If

        xErrorCode = LasernetX.XUSE(Lasernet1.fPCFFOR, "SHARE")
        xErrorCode = Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFOR1"))
        ' After a seek in the PCFFOR1 order, Eof being set means the supplier code was not found.
        xErrorCode = Apollo.ApolloAPI.sx_Seek(xSupplier)
        If Apollo.ApolloAPI.sx_Eof() <> 0 Then
            xErrorCode = Apollo.ApolloAPI.sx_Close()
            MsgBox("Código de Fornecedor inválido")
            Exit Function
        End If
        xErrorCode = Apollo.ApolloAPI.sx_Close()

        ' Family codes are cut to their first 5 characters and trimmed. Only slot 1 is required,
        ' and the others may stay empty.
        xFam1 = Trim(Mid(sFam1.Text, 1, 5))
        If xFam1 = "" Then
            MsgBox("Pelo menos um Código de Família é necessário")
            Exit Function
        End If

        xFam2 = Trim(Mid(sFam2.Text, 1, 5))
        xFam3 = Trim(Mid(sFam3.Text, 1, 5))
        xFam4 = Trim(Mid(sFam4.Text, 1, 5))
        xFam5 = Trim(Mid(sFam5.Text, 1, 5))
        xFam6 = Trim(Mid(sFam6.Text, 1, 5))
        xFam7 = Trim(Mid(sFam7.Text, 1, 5))
        xFam8 = Trim(Mid(sFam8.Text, 1, 5))
        xFam9 = Trim(Mid(sFam9.Text, 1, 5))
        xFam10 = Trim(Mid(sFam10.Text, 1, 5))

        ' Each length sets how many leading characters of A_PRODUCT must match, e.g. family "AB"
        ' (length 2) matches product "AB123".
        xFam1L = Len(xFam1)
        xFam2L = Len(xFam2)
        xFam3L = Len(xFam3)
        xFam4L = Len(xFam4)
        xFam5L = Len(xFam5)
        xFam6L = Len(xFam6)
        xFam7L = Len(xFam7)
        xFam8L = Len(xFam8)
        xFam9L = Len(xFam9)
        xFam10L = Len(xFam10)

        ' The seek key is the type "1" followed by the 8-character supplier, and it is looked up
        ' in the PCFMOV4 order.
        xSearch = "1" & xSupplier

        xErrorCode = LasernetX.XUSE(Lasernet1.fPCFMOV, "RW")
        xErrorCode = Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFMOV4"))
        xErrorCode = Apollo.ApolloAPI.sx_Seek(xSearch)

        xReg = 0
        xlCount = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250
        ' The loop reads records in index order from the seek point. It stops at the first record
        ' whose type is not "1" or whose client differs, or at end of file.
        While Apollo.ApolloAPI.sx_GetString("A_TYPE") = "1" And Apollo.ApolloAPI.sx_GetString("A_CLIENT") = xSupplier And Apollo.ApolloAPI.sx_Eof() = 0

            xReg = xReg + 1
            ' The bar moves once per 50 records. At 12500 records the quotient reaches the maximum
            ' of 250, so xReg resets to 50 and the bar wraps to 0.
            If xReg Mod 50 = 0 Then
                xItemQ = CInt(xReg / 50)
                If xItemQ >= UltraProgressBar1.Maximum Then
                    xReg = 50
                    xItemQ = 0
                End If
                UltraProgressBar1.Value = xItemQ
                UltraProgressBar1.Refresh()
            End If

            ' "S" means the record is still a candidate, and each later test can turn it to "N".
            xChange = "S"

            ' The date range is inclusive. A record is dropped only if its date is before
            ' sDateFrom or after sDateTo.
            If Lasernet4.xx_GetDateString("A_DATE") < sDateFrom.Value Then
                xChange = "N"
            End If
            If xChange = "S" Then
                If Lasernet4.xx_GetDateString("A_DATE") > sDateTo.Value Then
                    xChange = "N"
                End If
            End If

            If xChange = "S" Then
                ' Only document types "F" and "C" are kept.
                If Apollo.ApolloAPI.sx_GetString("A_DOC_TP") <> "F" And Apollo.ApolloAPI.sx_GetString("A_DOC_TP") <> "C" Then
                    xChange = "N"
                End If
            End If
            If xChange = "S" Then
                ' Type "C" records are also dropped when A_STOCK_TP is "N".
                If Apollo.ApolloAPI.sx_GetString("A_DOC_TP") = "C" And Apollo.ApolloAPI.sx_GetString("A_STOCK_TP") = "N" Then
                    xChange = "N"
                End If
            End If

            xProduct = Apollo.ApolloAPI.sx_GetString("A_PRODUCT")

            ' All ten slots are tested, so the last matching slot sets xBon. E.g. with family 1
            ' "A" and family 2 "AB", product "AB9" gets sBon2.
            xChanged = "N"
            If xChange = "S" Then
                ' The length check is needed because Mid with length 0 returns "", which equals an
                ' empty family and would otherwise match every product.
                If Mid(xProduct, 1, xFam1L) = xFam1 AndAlso xFam1L > 0 Then
                    xChanged = "S"
                    xBon = sBon1.Value
                End If
                If Mid(xProduct, 1, xFam2L) = xFam2 AndAlso xFam2L > 0 Then
                    xChanged = "S"
                    xBon = sBon2.Value
                End If
                If Mid(xProduct, 1, xFam3L) = xFam3 AndAlso xFam3L > 0 Then
                    xChanged = "S"
                    xBon = sBon3.Value
                End If
                If Mid(xProduct, 1, xFam4L) = xFam4 AndAlso xFam4L > 0 Then
                    xChanged = "S"
                    xBon = sBon4.Value
                End If
                If Mid(xProduct, 1, xFam5L) = xFam5 AndAlso xFam5L > 0 Then
                    xChanged = "S"
                    xBon = sBon5.Value
                End If
                If Mid(xProduct, 1, xFam6L) = xFam6 AndAlso xFam6L > 0 Then
                    xChanged = "S"
                    xBon = sBon6.Value
                End If
                If Mid(xProduct, 1, xFam7L) = xFam7 AndAlso xFam7L > 0 Then
                    xChanged = "S"
                    xBon = sBon7.Value
                End If
                If Mid(xProduct, 1, xFam8L) = xFam8 AndAlso xFam8L > 0 Then
                    xChanged = "S"
                    xBon = sBon8.Value
                End If
                If Mid(xProduct, 1, xFam9L) = xFam9 AndAlso xFam9L > 0 Then
                    xChanged = "S"
                    xBon = sBon9.Value
                End If
                If Mid(xProduct, 1, xFam10L) = xFam10 AndAlso xFam10L > 0 Then
                    xChanged = "S"
                    xBon = sBon10.Value
                End If
                ' A record that passed the filters but matches no family is left unchanged.
                If xChanged = "N" Then
                    xChange = "N"
                End If
            End If

            If xChange = "S" Then

                xlCount = xlCount + 1

                ' The current record is locked by its record number before the bonus is written
                ' into it.
                xErrorCode = Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo())
                xErrorCode = Apollo.ApolloAPI.sx_PutDouble("A_BONUS1", xBon)

            End If

            xErrorCode = Apollo.ApolloAPI.sx_Skip(1)

        End While

        ' CloseAll closes the movement table opened in read-write mode.
        xErrorCode = Apollo.ApolloAPI.sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        ' The count shows how many records got a bonus written.
        MsgBox("Registos alterados: " & xlCount, vbInformation)

    End Function


End Class
