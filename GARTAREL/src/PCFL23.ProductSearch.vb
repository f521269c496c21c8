' Fills DT1 with product records from the product file and shows them in Grid2, with mFilter
' choosing the index and how records are matched. For "Nom", a filter keeps records whose P_NAME
' contains mControlField. For "Fam" and "Gen", a seek on the trimmed sProduct text starts a scan
' that stops once the leading characters of P_PRODUCT or P_REF_GEN differ from that text. Each row
' holds the summed stock, six prices and the record number, and the file is closed before the grid
' is bound.
Option Strict Off
Option Explicit On
Imports Apollo.ApolloAPI
Partial Public Class PCFL23
    Inherits System.Windows.Forms.Form

    Function xShowProducts() As Object

        Dim xControl, i As Object

        DT1.Clear()

        Dim sh = DranovikX.XUSE(fPCFPRO, "SHARE")

        If mFilter = "Nom" Then
            sx_SetOrder(sx_TagArea("PCFPRO2"))
            ' mFilter is replaced by the filter expression, so after a name search it no longer
            ' holds "Nom" and neither Case below matches on a later call.
            mFilter = "AT('" & mControlField & "',P_NAME)<>0"

            sx_SetFilter(mFilter)
            sx_GoTop()
            i = 0
            While Not sx_Eof()
                Dim DR As DataRow
                DR = DT1.NewRow

                Dim xProduct = sx_GetString("P_PRODUCT")

                Dim xNome = sx_GetString("P_NAME")

                Dim xP1 = sx_GetDouble("P_VEN1E")

                DR("Produto") = sx_GetString("P_PRODUCT")
                DR("Nome") = sx_GetString("P_NAME")
                ' Stock adds the initial stock to the quantity field, so 10 and -3 show as 7.
                DR("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
                DR("Preço1") = sx_GetDouble("P_VEN1E")
                DR("Preço2") = sx_GetDouble("P_VEN2E")
                DR("Preço3") = sx_GetDouble("P_VEN3E")
                DR("Preço4") = sx_GetDouble("P_VEN4E")
                DR("Preço5") = sx_GetDouble("P_VEN5E")
                DR("Preço6") = sx_GetDouble("P_VEN6E")
                DR("Recno") = sx_RecNo()
                DT1.Rows.Add(DR)
                ' i only marks that some record passed the filter; if none did, the message is
                ' shown and the function exits without binding the grid.
                i = 1
                sx_Skip(1)
            End While
            If i = 0 Then
                sx_Close()
                MsgBox("Não existem produtos para esse nome", MsgBoxStyle.Information)
                Exit Function
            Else
                ' Skips the prefix scan and goes straight to closing and binding.
                GoTo LabelName


            End If

        Else
            Select Case mFilter
                Case "Fam"
                    sx_SetOrder(sx_TagArea("PCFPRO1"))
                Case "Gen"
                    sx_SetOrder(sx_TagArea("PCFPRO4"))
            End Select

        End If

        sx_Seek(Trim(sProduct.Text))
        ' Only this many leading characters are compared, so typing "AB" matches "ABC12" because
        ' Mid("ABC12", 1, 2) gives "AB".
        xControl = Len(Trim(sProduct.Text))

        Select Case mFilter
            Case "Fam"
                mControlField = Mid(sx_GetString("P_PRODUCT"), 1, xControl)
            Case "Gen"
                mControlField = Mid(sx_GetString("P_REF_GEN"), 1, xControl)
        End Select

        While (mControlField = Trim(sProduct.Text)) And Not sx_Eof()
            Dim DR As DataRow
            DR = DT1.NewRow

            Dim xProduct = sx_GetString("P_PRODUCT")

            Dim xNome = sx_GetString("P_NAME")

            Dim xP1 = sx_GetDouble("P_VEN1E")

            DR("Produto") = sx_GetString("P_PRODUCT")
            DR("Nome") = sx_GetString("P_NAME")
            DR("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            DR("Preço1") = sx_GetDouble("P_VEN1E")
            DR("Preço2") = sx_GetDouble("P_VEN2E")
            DR("Preço3") = sx_GetDouble("P_VEN3E")
            DR("Preço4") = sx_GetDouble("P_VEN4E")
            DR("Preço5") = sx_GetDouble("P_VEN5E")
            DR("Preço6") = sx_GetDouble("P_VEN6E")
            DR("Recno") = sx_RecNo()
            DT1.Rows.Add(DR)
            sx_Skip(1)
            ' At end of file mControlField keeps its last value, and the Eof test in the While
            ' condition ends the loop.
            If Not sx_Eof() Then
                Select Case mFilter
                    Case "Fam"
                        mControlField = Mid(sx_GetString("P_PRODUCT"), 1, xControl)
                    Case "Gen"
                        mControlField = Mid(sx_GetString("P_REF_GEN"), 1, xControl)
                End Select
            End If


        End While
LabelName:

        sx_Close()

        Grid2.DataSource = DT1
        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
        Grid2.Focus()
        ' The first row is made active and selected only when the search returned rows.
        If Grid2.Rows.Count > 0 Then
            Grid2.ActiveRow = Grid2.Rows(0)
            Grid2.Rows(0).Selected = True
        End If
    End Function

    Private Sub PCFL23_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Grid1.Focus()
    End Sub
End Class
