' A search dialog that finds one record in the data file picked by the shared mModulo value,
' either by a number typed in tbCliEnc or by a date typed in tbDate. On load, mFindInd decides
' which of the two boxes is visible and gets focus, and the label and tooltips are set from
' mModulo. OK opens the matching table shared, seeks on one of two index tags, and on a hit stores
' the record number in mPointer and a mode code in mSeq before closing the table and the form.
' mModulo and mFindInd are read from the first event on, so they need to be set before the form
' loads.
Imports Apollo.ApolloAPI

Public Class PCFL84_Pesquisa

  Private Sub PCFL84_Pesquisa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Call xSetTooltips()
    set_prompts(mLang)
    
    ' The codes "Enc", "Orc" and "Num" mean a search by number; any other mFindInd value falls to
    ' the date box.
    If mFindInd = "Enc" Or mFindInd = "Orc" Or mFindInd = "Num" Then
      tbDate.Visible = False
      tbCliEnc.Visible = True
    Else
      tbDate.Visible = True
      tbCliEnc.Visible = False
    End If
    ' The date box is cleared on each load, so no earlier date is carried into a new search.
    tbDate.Text = ""
    
  End Sub

  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

    ' Cancelling leaves mPointer and mSeq untouched, so they keep whatever values they held
    ' before.
    Me.Dispose()

  End Sub

  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

    Dim fPointer As Object
    Dim wSeq As Object
    Dim wDATA As Object
    
    ' Every module branch follows one pattern, and only the table and its two index tags differ. A
    ' number search does an exact seek on the trimmed text and sets wSeq to 2. A date search sets
    ' wSeq to 1.
    If mModulo = "PCFL80" Then
      fPointer = XUSE(fPCFECL, "SHARE")
      If mFindInd = "Enc" Then
        Call sx_SetOrder(sx_TagArea("PCFECL1"))
        Call sx_Seek(Trim(tbCliEnc.Text))
        wSeq = 2
      Else
        Call sx_SetOrder(sx_TagArea("PCFECL2"))
        ' With soft seek on, a date with no exact match positions on the next higher key. End of
        ' file is then reached only when every stored date is earlier.
        Call sx_SetSoftSeek(-1)
        wDATA = tbDate.Text
        ' Reorders fixed-position dd/mm/yyyy text into a yyyymmdd key, for example "25/12/2004"
        ' becomes "2004" & "12" & "25" = "20041225". Text in any other layout gives a wrong key.
        wDATA = Mid(wDATA, 7, 4) & Mid(wDATA, 4, 2) & Mid(wDATA, 1, 2)
        Call sx_Seek(wDATA)
        ' Soft seek is switched back off straight after the seek, so it does not carry over to
        ' other seeks.
        Call sx_SetSoftSeek(0)
        wSeq = 1
      End If
      ' The table is closed before the message. The form stays open so the user can correct the
      ' entry and press OK again.
      If sx_Eof() <> 0 Then
        Call sx_Close()
        MsgBox("Não existe", MsgBoxStyle.Exclamation)
        Exit Sub
      End If
      ' The record number is read before sx_Close, while the table is still positioned on the
      ' found record.
      mPointer = sx_RecNo()
      mSeq = wSeq
      Call sx_Close()


    ElseIf mModulo = "PCFK80" Then

      fPointer = XUSE(fPCFORC, "SHARE")
      If mFindInd = "Orc" Then
        Call sx_SetOrder(sx_TagArea("PCFORC1"))
        Call sx_Seek(Trim(tbCliEnc.Text))
        wSeq = 2
      Else
        Call sx_SetOrder(sx_TagArea("PCFORC3"))
        Call sx_SetSoftSeek(-1)
        wDATA = tbDate.Text
        wDATA = Mid(wDATA, 7, 4) & Mid(wDATA, 4, 2) & Mid(wDATA, 1, 2)
        Call sx_Seek(wDATA)
        Call sx_SetSoftSeek(0)
        wSeq = 1
      End If
      If sx_Eof() <> 0 Then
        Call sx_Close()
        MsgBox("Não existe", MsgBoxStyle.Exclamation)
        Exit Sub
      End If
      mPointer = sx_RecNo()
      mSeq = wSeq
      Call sx_Close()


    ElseIf mModulo = "PCF180" Then

      fPointer = XUSE(fPCFFCT, "SHARE")
      If mFindInd = "Num" Then
        Call sx_SetOrder(sx_TagArea("PCFFCT1"))
        Call sx_Seek(Trim(tbCliEnc.Text))
        wSeq = 2
      Else
        Call sx_SetOrder(sx_TagArea("PCFFCT3"))
        Call sx_SetSoftSeek(-1)
        wDATA = tbDate.Text
        wDATA = Mid(wDATA, 7, 4) & Mid(wDATA, 4, 2) & Mid(wDATA, 1, 2)
        Call sx_Seek(wDATA)
        Call sx_SetSoftSeek(0)
        wSeq = 1
      End If
      If sx_Eof() <> 0 Then
        Call sx_Close()
        MsgBox("Não existe", MsgBoxStyle.Exclamation)
        Exit Sub
      End If
      mPointer = sx_RecNo()
      mSeq = wSeq
      Call sx_Close()


    ElseIf mModulo = "PCF580" Then

      ' PCF580 uses tags 4 and 5 of its table, not tags 1 and 3 as most other branches do.
      fPointer = XUSE(fPCFREC, "SHARE")
      If mFindInd = "Num" Then
        Call sx_SetOrder(sx_TagArea("PCFREC4"))
        Call sx_Seek(Trim(tbCliEnc.Text))
        wSeq = 2
      Else
        Call sx_SetOrder(sx_TagArea("PCFREC5"))
        Call sx_SetSoftSeek(-1)
        wDATA = tbDate.Text
        wDATA = Mid(wDATA, 7, 4) & Mid(wDATA, 4, 2) & Mid(wDATA, 1, 2)
        Call sx_Seek(wDATA)
        Call sx_SetSoftSeek(0)
        wSeq = 1
      End If
      If sx_Eof() <> 0 Then
        Call sx_Close()
        MsgBox("Não existe", MsgBoxStyle.Exclamation)
        Exit Sub
      End If
      mPointer = sx_RecNo()
      mSeq = wSeq
      Call sx_Close()

    ElseIf mModulo = "PCF280" Then

      fPointer = XUSE(fPCFENT, "SHARE")
      If mFindInd = "Num" Then
        Call sx_SetOrder(sx_TagArea("PCFENT6"))
        Call sx_Seek(Trim(tbCliEnc.Text))
        wSeq = 2
      Else
        Call sx_SetOrder(sx_TagArea("PCFENT3"))
        Call sx_SetSoftSeek(-1)
        wDATA = tbDate.Text
        wDATA = Mid(wDATA, 7, 4) & Mid(wDATA, 4, 2) & Mid(wDATA, 1, 2)
        Call sx_Seek(wDATA)
        Call sx_SetSoftSeek(0)
        wSeq = 1
      End If
      If sx_Eof() <> 0 Then
        Call sx_Close()
        MsgBox("Não existe", MsgBoxStyle.Exclamation)
        Exit Sub
      End If
      mPointer = sx_RecNo()
      mSeq = wSeq
      Call sx_Close()

    ElseIf mModulo = "PCF770" Then

      fPointer = XUSE(fPCFPAY, "SHARE")
      If mFindInd = "Num" Then
        Call sx_SetOrder(sx_TagArea("PCFPAY4"))
        Call sx_Seek(Trim(tbCliEnc.Text))
        wSeq = 2
      Else
        Call sx_SetOrder(sx_TagArea("PCFPAY2"))
        Call sx_SetSoftSeek(-1)
        wDATA = tbDate.Text
        wDATA = Mid(wDATA, 7, 4) & Mid(wDATA, 4, 2) & Mid(wDATA, 1, 2)
        Call sx_Seek(wDATA)
        Call sx_SetSoftSeek(0)
        wSeq = 1
      End If
      If sx_Eof() <> 0 Then
        Call sx_Close()
        MsgBox("Não existe", MsgBoxStyle.Exclamation)
        Exit Sub
      End If
      mPointer = sx_RecNo()
      mSeq = wSeq
      Call sx_Close()

    Else
      ' An unlisted module only gets this message. The form still closes below, and mPointer and
      ' mSeq are left as they were.
      MsgBox("Pesquisa por Data em " & mModulo & " ainda não está implementado")
    End If
    ' Reached after a successful seek and after an unsupported module, but not after a failed
    ' seek.
    Me.Dispose()
    Exit Sub

  End Sub

  Private Sub PCFL84_Pesquisa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

    ' Escape closes the form the same way Cancel does.
    If e.KeyCode = Keys.Escape Then
      Me.Dispose()
    End If

  End Sub

  ''' <summary>
  ''' The label text depends only on mModulo and mFindInd. For PCF580 and PCF770 no branch matches,
  ''' so the label keeps its existing text.
  ''' </summary>
  Public Function set_prompts(ByVal mLang As String)

    Me.Text = "Dranovik 2000 - Pesquisa"

    If mModulo = "PCFL80" Then

      If mFindInd = "Enc" Then
        Me.UltraLabel1.Text = "Encontra uma Encomenda"
      Else
        Me.UltraLabel1.Text = "Encontra uma Data"
      End If

    ElseIf mModulo = "PCFK80" Then

      If mFindInd = "Orc" Then
        Me.UltraLabel1.Text = "Encontra um Orçamento"
      Else
        Me.UltraLabel1.Text = "Encontra uma Data"
      End If

    ElseIf mModulo = "PCF180" Then

      If mFindInd = "Num" Then
        Me.UltraLabel1.Text = "Encontra um Documento"
      Else
        Me.UltraLabel1.Text = "Encontra uma Data"
      End If

    ElseIf mModulo = "PCF280" Then

      If mFindInd = "Num" Then
        Me.UltraLabel1.Text = "Encontra um Documento"
      Else
        Me.UltraLabel1.Text = "Encontra uma Data"
      End If

    End If

    Me.btnOK.Text = "OK"

    Me.btnCancel.Text = "Desiste"

  End Function

  Public Function xSetTooltips()

    'x.x.2004 - TOOL TIP

    Dim wEncHelp As Object
    Dim wSegHelp As Object

    ' For any module other than these four, wEncHelp stays Nothing when it is passed to
    ' SetToolTip.
    If mModulo = "PCFL80" Then
      wEncHelp = "Introduza o número da Encomenda que pretende encontrar"
    ElseIf mModulo = "PCFK80" Then
      wEncHelp = "Introduza o número do Orçamento que pretende encontrar"
    ElseIf mModulo = "PCF180" Then
      wEncHelp = "Introduza o número do Documento que pretende encontrar"
    ElseIf mModulo = "PCF280" Then
      wEncHelp = "Introduza o número de Encomenda que pretende encontrar"
    End If
    wSegHelp = "Introduza a data que pretende encontrar"

    ToolTip1.SetToolTip(tbCliEnc, wEncHelp)
    ToolTip1.SetToolTip(tbDate, wSegHelp)

  End Function

  Private Sub PCFL84_Pesquisa_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    ' Repeats the test from the load handler, so focus lands in whichever box was made visible.
    If mFindInd = "Enc" Or mFindInd = "Orc" Or mFindInd = "Num" Then
      tbCliEnc.Focus()
    Else
      tbDate.Focus()
    End If

  End Sub
End Class
