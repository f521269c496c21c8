' Lists supplier references with their product names and edits them in an inline panel.
' Get_Table_Items fills ListView1 and tags each row with its record number. Modifica copies the
' selected row into the panel and keeps that number in mTblRec, while Adiciona sets it to 0. Save
' checks the fields and the product, refuses a duplicate key, then appends or overwrites the
' record and reloads the list.
Imports Apollo.ApolloAPI

''' <summary>
''' Table of references (fPCFRFA, "Referências de Fornecedores"): a supplier's reference and packaging
''' (C_REF, C_EMBALA; tag PCFRFA1) and the product it stands for (C_PRODUCT, which must exist in PCFPRO;
''' tag PCFRFA2). Adiciona / Modifica / Elimina as on the other PCFTAB_* tables.
''' </summary>
Public Class PCFTAB_Referencias
    ''' <summary>
    ''' Holds the record number being edited. 0 means the panel holds a new entry, so Save appends
    ''' instead of moving to a record.
    ''' </summary>
    Dim mTblRec As Double

    Private Sub PCFTAB_Referencias_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox1.Visible = False
        Get_Table_Items()
    End Sub

    Private Sub Get_Table_Items()
        ListView1.Items.Clear()
        ' Both files stay open together: PCFRFA drives the loop and PCFPRO is searched for each
        ' row's product name.
        Dim nPro = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        Dim nRfa = XUSE(fPCFRFA, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRFA1"))
        sx_GoTop()
        While sx_Eof() = 0
            Dim it As New ListViewItem(New String() {sx_GetString("C_REF"), sx_GetString("C_EMBALA"), sx_GetString("C_PRODUCT"), ""})
            it.Tag = sx_RecNo()
            ' The lookup moves to PCFPRO, so the area is switched back to PCFRFA before Skip;
            ' otherwise the loop would walk the product file.
            sx_Select(nPro)
            sx_Seek(it.SubItems(2).Text)
            If sx_Found() Then it.SubItems(3).Text = sx_GetString("P_NAME")
            sx_Select(nRfa)
            ListView1.Items.Add(it)
            sx_Skip(1)
        End While
        ' The last area selected is PCFRFA, so this closes it, and PCFPRO is then selected and
        ' closed.
        sx_Close()
        sx_Select(nPro)
        sx_Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        mTblRec = 0
        sRef.Text = "" : sEmbala.Text = "" : sProduct.Text = ""
        GroupBox1.Visible = True
        sRef.Focus()
    End Sub

    Private Sub btnMod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMod.Click, ListView1.DoubleClick
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        ' The row's tag holds its record number, so Save overwrites this record.
        mTblRec = ListView1.SelectedItems(0).Tag
        sRef.Text = Trim(ListView1.SelectedItems(0).SubItems(0).Text)
        sEmbala.Text = Trim(ListView1.SelectedItems(0).SubItems(1).Text)
        sProduct.Text = Trim(ListView1.SelectedItems(0).SubItems(2).Text)
        GroupBox1.Visible = True
        sRef.Focus()
    End Sub

    Private Sub btnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then
            XUSE(fPCFRFA, "RW")
            sx_Go(ListView1.SelectedItems(0).Tag)
            sx_Delete()
            sx_Commit()
            sx_Close()
            Get_Table_Items()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Trim(sRef.Text) = "" Or Trim(sProduct.Text) = "" Then
            MsgBox("Referência e Produto têm de ser entrados", MsgBoxStyle.Exclamation)
            sRef.Focus()
            Exit Sub
        End If
        XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        ' The code is padded or cut to 16 characters, e.g. "A1" becomes "A1" plus 14 spaces.
        sx_Seek(Mid(sProduct.Text & Space(16), 1, 16))
        Dim wFound As Boolean = sx_Found()
        sx_Close()
        If Not wFound Then
            MsgBox("Produto não existe", MsgBoxStyle.Exclamation)
            sProduct.Focus()
            Exit Sub
        End If
        XUSE(fPCFRFA, "RW")
        sx_SetOrder(sx_TagArea("PCFRFA1"))
        ' The reference and packaging are the key: a second entry with the same pair is refused.
        sx_Seek(Mid(sRef.Text & Space(20), 1, 20) & Mid(sEmbala.Text & Space(3), 1, 3))
        ' The key sought above is 20 characters of reference then 3 of packaging, e.g. "AB" and
        ' "CX" give "AB", 18 spaces, "CX ". A hit on the record being edited is not a duplicate,
        ' so a modify that keeps the same pair is allowed.
        If sx_Found() AndAlso sx_RecNo() <> mTblRec Then
            sx_Close()
            MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If mTblRec = 0 Then
            sx_AppendBlank()
        Else
            sx_Go(mTblRec)
        End If
        sx_PutString("C_REF", sRef.Text)
        sx_PutString("C_EMBALA", sEmbala.Text)
        sx_PutString("C_PRODUCT", sProduct.Text)
        sx_Commit()
        sx_Close()
        GroupBox1.Visible = False
        Get_Table_Items()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        GroupBox1.Visible = False
    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
