' Form for adding an item, with a supplier combo filled from the shared supplier table. The combo
' has two modes, told apart only by its width: narrow lists entries that start with the supplier
' code, in PCFFOR1 order, and wide lists entries that start with the name, in PCFFOR2 order.
' Leaving wide mode, through the button or by entering the document field, looks up the typed name
' and sets mForCode and mForName. Each fill opens the table with XUSE, walks it from sx_GoTop
' until sx_Eof and then closes it.
Imports Apollo.ApolloAPI

Public Class PCF720_Add_Item
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' mWid1 is the narrow width and mWid2 the wide one; mLef and mRig are the button's left
    ''' positions for each mode.
    ''' </summary>
    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312
    Dim mLef As Integer = 301
    Dim mRig As Integer = 507
    Dim mTop As Integer = 60

    Private Sub PCF720_Add_Item_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sFornCode.Items.Clear()
        Call XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_GoTop()
        While sx_Eof() = 0
            sFornCode.Items.Add(sx_GetString("F_SUPPLIER"))
            sx_Skip(1)
        End While
        sx_Close()
        sDebCred.CheckedIndex = 1
    End Sub

    Private Sub ForControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForControl.Click
        ' A narrow combo switches to wide mode and is blanked; a wide combo commits its name and
        ' returns to narrow mode.
        If sFornCode.Width = mWid1 Then
            sFornCode.Width = mWid2
            ForControl.Location = New Point(mRig, mTop)
            sFornCode.Value = Space(43)
        Else
            xPosForn()
            sDocum.Focus()
        End If
        sFornCode.Items.Clear()
        Call XUSE(fPCFFOR, "SHARE")
        ' The width is tested again because the branch above has just flipped it, so the list is
        ' rebuilt for the new mode.
        If sFornCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFFOR1"))
            sx_GoTop()
            While sx_Eof() = 0
                sFornCode.Items.Add(sx_GetString("F_SUPPLIER") & sx_GetString("F_NAME"))
                sx_Skip(1)
            End While
        Else
            sx_SetOrder(sx_TagArea("PCFFOR2"))
            sx_GoTop()
            While sx_Eof() = 0
                sFornCode.Items.Add(sx_GetString("F_NAME") & sx_GetString("F_SUPPLIER"))
                sx_Skip(1)
            End While
        End If
        sx_Close()
    End Sub

    Private Sub sDocum_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sDocum.Enter
        ' Moving to the document field while the list is wide commits the name, as the button
        ' does.
        If sFornCode.Width = mWid2 Then
            xPosForn()
            xLoadCodeList()
        End If
    End Sub

    Private Sub xLoadCodeList()
        sFornCode.Items.Clear()
        Call XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_GoTop()
        While sx_Eof() = 0
            sFornCode.Items.Add(sx_GetString("F_SUPPLIER") & sx_GetString("F_NAME"))
            sx_Skip(1)
        End While
        sx_Close()
    End Sub

    Public Function xPosForn() As Object
        ForControl.Location = New Point(mLef, mTop)
        sFornCode.Width = mWid1
        ' Wide-mode entries start with the name, so the first 35 characters act as the seek key,
        ' padded to 35 below.
        Dim mLst_Name As String = Mid(sFornCode.Text, 1, 35)
        If Trim(mLst_Name) <> "" Then
            Call XUSE(fPCFFOR, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFOR2"))
            sx_Seek(Mid(mLst_Name & Space(35), 1, 35))
            ' An unmatched name leaves the code and name as blanks.
            If sx_Eof() = 0 Then
                mForCode = sx_GetString("F_SUPPLIER")
                mForName = sx_GetString("F_NAME")
                sx_Close()
            Else
                sx_Close()
                mForCode = Space(8)
                mForName = Space(40)
            End If
        Else
            mForCode = Space(8)
            mForName = Space(40)
        End If
        ' Only the supplier code is shown after the lookup.
        sFornCode.Text = mForCode
        sFornCode.Refresh()
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        btnSave.Enabled = False
        MsgBox("Valida e adiciona")
    End Sub
End Class
