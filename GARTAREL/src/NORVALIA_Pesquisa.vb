' Runs a single-key lookup on either the NORVALIA table or the supplier tables. mCallFrom chooses
' the table ("C" selects NORVALIA), and mFindInd chooses the index and the key length. Load sizes
' the key box and sets the captions and tool tip; OK or Enter then runs the matching search. A hit
' stores the record number and index sequence in shared variables and disposes the form. A miss
' shows a message and keeps the form open for another try, while Cancel and Escape dispose it
' without touching those results.
Imports Apollo.ApolloAPI

Public Class NORVALIA_Pesquisa

    Inherits System.Windows.Forms.Form

    Private Sub NORVALIA_Pesquisa_Load _
        (ByVal sender As Object, _
        ByVal e As System.EventArgs) _
        Handles MyBase.Load

        xSetToolTips() ' set tool tips for txt boxes

        set_prompts(mLang)

        ' The Me.Text written by set_prompts is replaced here by the caller-specific title, so
        ' only its header and Cancel caption remain from it.
        If mCallFrom = "C" Then
            Me.Text = "Pesquisa Cliente"
        Else
            Me.Text = "Pesquisa Fornecedor"
        End If

        ' "Nif" and any unlisted value fall to the 14-character limit; for example "Nom" allows 30
        ' characters.
        If mFindInd = "Cod" Then
            Me.tbChave.MaxLength = 8
        ElseIf mFindInd = "Nom" Then
            Me.tbChave.MaxLength = 30
        ElseIf mFindInd = "Cnt" Then
            Me.tbChave.MaxLength = 8
        ElseIf mFindInd = "Tel" Then
            Me.tbChave.MaxLength = 20
        Else
            Me.tbChave.MaxLength = 14
        End If

    End Sub

    Private Sub btnOK_Click _
      (ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
      Handles btnOK.Click

        ' Same dispatch as pressing Enter in tbChave.
        If mCallFrom = "C" Then
            xEncontraCli()
        Else
            xEncontraForn()
        End If

    End Sub

    Private Sub btnCancel_Click _
      (ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
      Handles btnCancel.Click

        ' Closing without a search leaves mPointerP1 and mSeqP as they were.
        Me.Dispose()

    End Sub

    Private Sub NORVALIA_Pesquisa_KeyDown _
      (ByVal sender As Object, _
      ByVal e As System.Windows.Forms.KeyEventArgs) _
      Handles MyBase.KeyDown

        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If

    End Sub

    Private Sub tbChave_KeyDown _
        (ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles tbChave.KeyDown

        If e.KeyValue = Keys.Enter Then
            If mCallFrom = "C" Then
                xEncontraCli()
            Else
                xEncontraForn()
            End If
        End If

    End Sub

    Public Function xEncontraCli()

        LasernetX.XUSE(fNORVALIA, "SHARE")

        Dim mSeq

        ' The sequence number follows the chosen tag; for example "Nom" selects tag NORVALIA2 and
        ' later stores 2 in mSeqP beside the record number.
        If mFindInd = "Cod" Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            mSeq = 1
        ElseIf mFindInd = "Nom" Then
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            mSeq = 2
        ElseIf mFindInd = "Nif" Then
            sx_SetOrder(sx_TagArea("NORVALIA3"))
            mSeq = 3
        ElseIf mFindInd = "Tel" Then
            sx_SetOrder(sx_TagArea("NORVALIA4"))
            mSeq = 4
        Else
            ' An unknown mFindInd is reported, but the search still runs on the first tag with
            ' sequence 1.
            MsgBox("mFindInd inválido " & mFindInd, MsgBoxStyle.Critical)
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            mSeq = 1
        End If

        ' The seek uses the trimmed text, and sx_Eof right after it is the not-found test.
        sx_Seek(Trim(tbChave.Text))

        ' Both outcomes return True, so the return value does not tell a hit from a miss.
        If sx_Eof() Then
            sx_Close()
            MsgBox("Não existe", MsgBoxStyle.Exclamation)
            Return True
        Else
            ' The record number is read before sx_Close, while the table is still open.
            mPointerP1 = sx_RecNo()
            Dim mPointerX1 = sx_RecNo()
            mSeqP = mSeq
            sx_Close()
            Me.Dispose()
            Return True
        End If

    End Function

    Public Function xEncontraForn()

        ' "Cnt" searches PCFPAY on its first tag and writes mPointer and mSeq (fixed at 3), not
        ' the mPointerP1 and mSeqP written by the other paths.
        If mFindInd = "Cnt" Then
            LasernetX.XUSE(fPCFPAY, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPAY1"))
            sx_Seek(Trim(tbChave.Text))
            If sx_Eof() Then
                sx_Close()
                MsgBox("Não existe", MsgBoxStyle.Exclamation)
                Return True
            Else
                mPointer = sx_RecNo()
                mSeq = 3
                sx_Close()
            End If
        Else
            LasernetX.XUSE(fPCFFOR, "SHARE")
            Dim mSeq

            If mFindInd = "Cod" Then
                sx_SetOrder(sx_TagArea("PCFFOR1"))
                mSeq = 1
            ElseIf mFindInd = "Nom" Then
                sx_SetOrder(sx_TagArea("PCFFOR2"))
                mSeq = 2
            Else
                sx_SetOrder(sx_TagArea("PCFFOR3"))
                mSeq = 3
            End If

            sx_Seek(Trim(tbChave.Text))
            If sx_Eof() Then
                sx_Close()
                MsgBox("Não existe", MsgBoxStyle.Exclamation)
                Return True
            Else
                mPointerP1 = sx_RecNo()
                Dim mPointerX1 = sx_RecNo()
                mSeqP = mSeq
                sx_Close()
            End If
        End If

        ' Reached only after a hit, since each miss returns earlier with the form still open.
        Me.Dispose()
        Return True

    End Function

    Public Function set_prompts(ByVal mLang As String)

        ' Only "p", "e" and "s" change captions. Under "e" and "s", any mFindInd other than Cod or
        ' Nom gets the VAT-number header, while "p" has separate Nif and Tel headers and leaves
        ' the header alone for other values.
        If mLang = "p" Then
            Me.Text = "Lasernet 2000 - Pesquisa"
            If mFindInd = "Cod" Then
                Me.NicePanel1.HeaderText = "Pesquisa Código"
            ElseIf mFindInd = "Nom" Then
                Me.NicePanel1.HeaderText = "Pesquisa Nome"
            ElseIf mFindInd = "Nif" Then
                Me.NicePanel1.HeaderText = "Pesquisa Nº de Contribuinte"
            ElseIf mFindInd = "Tel" Then
                Me.NicePanel1.HeaderText = "Pesquisa Nº de Telefone"
            End If
            Me.btnCancel.Text = "Desiste"
        ElseIf mLang = "e" Then
            Me.Text = "Lasernet 2000 - Search"
            If mFindInd = "Cod" Then
                Me.NicePanel1.HeaderText = "Find a Code"
            ElseIf mFindInd = "Nom" Then
                Me.NicePanel1.HeaderText = "Find a Name"
            Else
                Me.NicePanel1.HeaderText = "Find a VAT Number"
            End If
            Me.btnCancel.Text = "Cancel"
        ElseIf mLang = "s" Then
            Me.Text = "Lasernet 2000 - Pesquisar"
            If mFindInd = "Cod" Then
                Me.NicePanel1.HeaderText = "Pesquisar un Codigo"
            ElseIf mFindInd = "Nom" Then
                Me.NicePanel1.HeaderText = "Pesquisar un Nombre"
            Else
                Me.NicePanel1.HeaderText = "Pesquisar un Numero de Contribuyente"
            End If
            Me.btnCancel.Text = "Cancelar"
        End If

        Return True

    End Function

    Public Function xSetToolTips()

        Dim mString

        ' Only Cod, Nom, Nif and Tel pick a text; for other values mString is passed to SetToolTip
        ' unassigned.
        If mFindInd = "Cod" Then
            mString = "Introduza o código de que pretende encontrar"
        ElseIf mFindInd = "Nom" Then
            mString = "Introduza a parte inicial do nome que pretende encontrar"
        ElseIf mFindInd = "Nif" Then
            mString = "Introduza o número de contribuinte que pretende encontrar"
        ElseIf mFindInd = "Tel" Then
            mString = "Introduza o número de telefone que pretende encontrar"
        End If

        ToolTip1.SetToolTip(Me.tbChave, mString)

        Return True

    End Function

    Private Sub NORVALIA_Pesquisa_Activated _
        (ByVal sender As Object, _
        ByVal e As System.EventArgs) _
        Handles MyBase.Activated

        ' Focus is set on each activation, so typing goes straight into the key box.
        Me.tbChave.Focus()

    End Sub

End Class
