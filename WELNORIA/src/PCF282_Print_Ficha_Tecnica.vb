' Shows one technical sheet record from PCFMKT with its client record from NORVALIA, lets the user
' edit it, then prints or saves it. Load fills the salesperson list from PCFVEN, copies the sheet
' fields and notes into the controls, and finds the client by code, keeping its record number in
' mClientRec. Print builds a temporary DBF, writes one row that mixes stored client fields with
' current screen values, and then shows CRPrint. Save writes client fields back at mClientRec,
' sheet fields at mActualRec, and the notes only if they changed. Print and Save both depend on
' the values that Load sets.
Imports Apollo.ApolloAPI

Public Class PCF282_Print_Ficha_Tecnica

    ''' <summary>
    ''' Temporary table path without its extension. btnPrint sets it, and xExtraiDados reopens the
    ''' table through this field; the ByRef parameter of xCriaTempFile hides this field inside that
    ''' function.
    ''' </summary>
    Private w_file As String = ""
    ''' <summary>
    ''' Record number of the client found during Load. It stays 0 if the seek fails, and both Print
    ''' and Save still go to it.
    ''' </summary>
    Private mClientRec As Double = 0
    ''' <summary>
    ''' Record number of the sheet in PCFMKT, set by the screen that opens this one. Load and Save
    ''' both move to it.
    ''' </summary>
    Public mActualRec As Integer

    ''' <summary>
    ''' Runs in three passes, each opening and closing its own table in turn: salesperson list,
    ''' sheet fields and notes, then client fields. Each table is closed before the next xUse.
    ''' </summary>
    Private Sub PCF282_Print_Ficha_Tecnica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        sVend.Items.Clear()

        xUse(fPCFVEN, "SHARE")

        Dim mTotVends = sx_RecCount()
        ' This first value is the raw record count. It is replaced after the loop by the number of
        ' rows actually added plus one.
        sVend.MaxDropDownItems = mTotVends

        Dim mTotItems As Integer = 0

        sx_GoTop()

        ' Each entry is code, a space, then name. Save stores the whole entry in K_VEND, while
        ' Print keeps only the first four characters, so a code V001 prints as V001.
        Do While sx_Eof() = 0

            sVend.Items.Add(sx_GetString("A_CODE") & " " & sx_GetString("A_NAME"))

            mTotItems += 1
            sx_Skip(1)
        Loop

        sx_Close()

        sVend.MaxDropDownItems = mTotItems + 1

        xUse(fPCFMKT, "SHARE")

        ' Moves to the sheet record. Every K_ field read below comes from that one record.
        sx_Go(mActualRec)

        ' mCliCode and mActNumber are shared variables. mActNumber is the key for notes here and
        ' in btnSave_Click.
        mCliCode = sx_GetString("K_CLIENT")
        mActNumber = sx_GetString("K_NUMBER")

        mVend = sx_GetString("K_VEND")
        Dim mAssunto = Trim(sx_GetString("K_ASSUNTO"))


        sVer1.Text = sx_GetString("K_VER1")
        sVer2.Text = sx_GetString("K_VER2")
        sVer3.Text = sx_GetString("K_VER3")
        sVer4.Text = sx_GetString("K_VER4")
        sVer5.Text = sx_GetString("K_VER5")

        sEquip1.Text = sx_GetString("K_EQUIP1")
        sEquip2.Text = sx_GetString("K_EQUIP2")
        sEquip3.Text = sx_GetString("K_EQUIP3")
        sEquip4.Text = sx_GetString("K_EQUIP4")
        sEquip5.Text = sx_GetString("K_EQUIP5")
        sEquip6.Text = sx_GetString("K_EQUIP6")
        sEquip7.Text = sx_GetString("K_EQUIP7")
        sEquip8.Text = sx_GetString("K_EQUIP8")

        sCom1.Text = sx_GetString("K_COM1")
        sCom2.Text = sx_GetString("K_COM2")
        sCom3.Text = sx_GetString("K_COM3")
        sCom4.Text = sx_GetString("K_COM4")
        sCom5.Text = sx_GetString("K_COM5")
        sCom6.Text = sx_GetString("K_COM6")
        sCom7.Text = sx_GetString("K_COM7")
        sCom8.Text = sx_GetString("K_COM8")

        sx_Close()

        ' Cleared first because xGetNotes delivers its text through mNotesText. A stale value
        ' would otherwise be shown and compared.
        mNotesText = ""
        xGetNotes("K", mActNumber)

        ' Trimmed copy kept so that Save writes notes only when the trimmed text in sInstr
        ' differs.
        mOrigNotes = Trim(mNotesText)

        xUse(fNORVALIA, "SHARE")

        ' Seeks by client code on the NORVALIA1 tag. A zero result from sx_Eof means a record was
        ' found.
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        Dim mDirect As Object

        If sx_Eof() = 0 Then
            ' The client code is replaced by the stored C_CLIENT value, so the header shows the
            ' form held in the client table.
            mCliCode = sx_GetString("C_CLIENT")
            mCliName = sx_GetString("C_NAME")
            mDirect = Trim(sx_GetString("C_DIRECT"))
            sSystem.Text = sx_GetString("C_EQUIP")
            sAniv.Text = sx_GetString("C_ANIV")
            mClientRec = sx_RecNo()
        Else
            mCliName = ""
            mDirect = ""
            MsgBox("Erro - no ciente code")
        End If
        sx_Close()

        ' Shows the stored K_VEND text as is. After a Save it is the full code-and-name entry, not
        ' only the code.
        sVend.Text = mVend
        sAssunto.Text = mAssunto
        sDirect.Text = mDirect

        sInstr.Text = Trim(mNotesText)

        NicePanel1.HeaderText = Trim(mCliCode) & " " & Trim(mCliName)

    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click

        ' Closes the screen without saving anything.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Order matters: create the empty table, fill its single row, set the report variables, then
    ''' show CRPrint. The cursor is reset before the existence check, so an early exit does not
    ''' leave the wait cursor on.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Cursor = Cursors.WaitCursor


        w_file = mTempFolder & "T0000FIT"

        xCriaTempFile(w_file)

        xExtraiDados()

        mReport = mPath8 & "CR_PCF280.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = False
        mSelectedSort = ""
        mFunction = ""
        mRepName = "Ficha Técnica"

        Cursor = Cursors.Default

        ' The temporary table is already built when this check runs. A missing report only stops
        ' the preview.
        If Not System.IO.File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim f As New CRPrint


        f.ShowDialog()
        f.Dispose()

        ' The form is disposed once the print dialog closes, whether or not anything was printed.
        Me.Dispose()

    End Sub
    ''' <summary>
    ''' Deletes any old DBF and CDX first so the table is always created fresh with this layout. The
    ''' four C_INSTR fields of 240 characters each hold the notes split in xExtraiDados. C_VEND is
    ''' four characters wide, matching the slice taken from sVend.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        Dim fh
        Dim mflags As Integer

        System.IO.File.Delete(w_file & ".DBF")
        System.IO.File.Delete(w_file & ".CDX")

        mflags = 0 + 59

        fh = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, mflags)
        sx_CreateField("C_CLIENT", "C", 8, 0)
        sx_CreateField("C_NAME", "C", 40, 0)
        sx_CreateField("C_CONTACT", "C", 40, 0)
        sx_CreateField("C_ASSUNTO", "C", 50, 0)
        sx_CreateField("C_TITLE", "C", 15, 0)
        sx_CreateField("C_SIN", "C", 12, 0)
        sx_CreateField("C_ADDR_1", "C", 40, 0)
        sx_CreateField("C_ADDR_2", "C", 40, 0)
        sx_CreateField("C_CITY", "C", 30, 0)
        sx_CreateField("C_POSTAL", "C", 12, 0)
        sx_CreateField("C_PTL_NM", "C", 30, 0)
        sx_CreateField("C_COUNTRY", "C", 30, 0)
        sx_CreateField("C_PHONE1", "C", 20, 0)
        sx_CreateField("C_PHONE2", "C", 20, 0)
        sx_CreateField("C_PHONE3", "C", 49, 0)
        sx_CreateField("C_PHONE4", "C", 20, 0)
        sx_CreateField("C_TYPE", "C", 15, 0)
        sx_CreateField("C_REGION", "C", 4, 0)
        sx_CreateField("C_GRUPO", "C", 7, 0)
        sx_CreateField("C_VEND", "C", 4, 0)
        sx_CreateField("C_CONTACT1", "C", 40, 0)
        sx_CreateField("C_TEL1", "C", 20, 0)
        sx_CreateField("C_TELMOV1", "C", 20, 0)
        sx_CreateField("C_CONTACT2", "C", 40, 0)
        sx_CreateField("C_TEL2", "C", 20, 0)
        sx_CreateField("C_TELMOV2", "C", 20, 0)
        sx_CreateField("C_CONTACT3", "C", 40, 0)
        sx_CreateField("C_TEL3", "C", 20, 0)
        sx_CreateField("C_TELMOV3", "C", 20, 0)
        sx_CreateField("C_NOTES", "C", 254, 0)
        sx_CreateField("C_DIRECT", "C", 254, 0)
        sx_CreateField("C_ANIV", "C", 30, 0)
        sx_CreateField("C_EQUIP", "C", 50, 0)
        sx_CreateField("C_SUBST", "C", 30, 0)
        sx_CreateField("C_INSTR01", "C", 240, 0)
        sx_CreateField("C_INSTR02", "C", 240, 0)
        sx_CreateField("C_INSTR03", "C", 240, 0)
        sx_CreateField("C_INSTR04", "C", 240, 0)
        sx_CreateField("C_VER1", "C", 40, 0)
        sx_CreateField("C_VER2", "C", 40, 0)
        sx_CreateField("C_VER3", "C", 40, 0)
        sx_CreateField("C_VER4", "C", 40, 0)
        sx_CreateField("C_VER5", "C", 40, 0)
        sx_CreateField("C_EQUIP1", "C", 40, 0)
        sx_CreateField("C_EQUIP2", "C", 40, 0)
        sx_CreateField("C_EQUIP3", "C", 40, 0)
        sx_CreateField("C_EQUIP4", "C", 40, 0)
        sx_CreateField("C_EQUIP5", "C", 40, 0)
        sx_CreateField("C_EQUIP6", "C", 40, 0)
        sx_CreateField("C_EQUIP7", "C", 40, 0)
        sx_CreateField("C_EQUIP8", "C", 40, 0)
        sx_CreateField("C_COM1", "C", 8, 0)
        sx_CreateField("C_COM2", "C", 8, 0)
        sx_CreateField("C_COM3", "C", 8, 0)
        sx_CreateField("C_COM4", "C", 8, 0)
        sx_CreateField("C_COM5", "C", 8, 0)
        sx_CreateField("C_COM6", "C", 8, 0)
        sx_CreateField("C_COM7", "C", 8, 0)
        sx_CreateField("C_COM8", "C", 8, 0)
        sx_CreateExec()

        ' Closed here because xExtraiDados reopens the table with OPEN_EXCLUSIVE.
        sx_Close()

    End Function

    ''' <summary>
    ''' Reads the client at mClientRec and writes one row into the temporary table. The row combines
    ''' stored client fields with the sheet values currently on screen.
    ''' </summary>
    Function xExtraiDados()

        Dim Ret, old_sx

        Dim mrVer1, mrVer2, mrVer3, mrVer4, mrVer5, mREquip1, mREquip2, mrEquip3, mREquip4, mrEquip5
        Dim mrEquip6, mrEquip7, mrEquip8


        Ret = xUse(fPCFCNF2, "SHARE")

        mrVer1 = sx_GetString("R_VER1")
        mrVer2 = sx_GetString("R_VER2")
        mrVer3 = sx_GetString("R_VER3")
        mrVer4 = sx_GetString("R_VER4")
        mrVer5 = sx_GetString("R_VER5")
        mREquip1 = sx_GetString("R_EQUIP1")
        mREquip2 = sx_GetString("R_EQUIP2")
        mrEquip3 = sx_GetString("R_EQUIP3")
        mREquip4 = sx_GetString("R_EQUIP4")
        mrEquip5 = sx_GetString("R_EQUIP5")
        mrEquip6 = sx_GetString("R_EQUIP6")
        mrEquip7 = sx_GetString("R_EQUIP7")
        mrEquip8 = sx_GetString("R_EQUIP8")


        sx_Close()

        Dim mAniv As String
        Dim mSystem As String

        ' Ret holds the NORVALIA work area and old_sx the temporary table's area. sx_Use makes the
        ' new table current, so sx_Select must switch back before reading the client.
        Ret = xUse(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        old_sx = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        sx_Select(CShort(Ret))
        ' Uses the record number from Load rather than seeking again by code.
        sx_Go(mClientRec)

        mCliCode = sx_GetString("C_CLIENT")

        Dim mCliName = sx_GetString("C_NAME")
        Dim mContact = sx_GetString("C_CONTACT")
        Dim mTitle = sx_GetString("C_TITLE")
        Dim mSIN = sx_GetString("C_SIN")
        Dim mAddr_1 = sx_GetString("C_ADDR_1")
        Dim mAddr_2 = sx_GetString("C_ADDR_2")
        Dim mCity = sx_GetString("C_CITY")
        Dim mPostal = sx_GetString("C_POSTAL")
        Dim mPtlNm = sx_GetString("C_PTL_NM")
        Dim mCountry = sx_GetString("C_COUNTRY")
        Dim mPhone1 = sx_GetString("C_PHONE1")
        Dim mPhone2 = sx_GetString("C_PHONE2")
        Dim mPhone3 = sx_GetString("C_PHONE3")
        Dim mPhone4 = sx_GetString("C_PHONE4")
        mType = sx_GetString("C_TYPE")
        Dim mAreaReg = sx_GetString("C_REGION")
        mGrupo = sx_GetString("C_GRUPO")

        Dim mNome1 = sx_GetString("C_CONTACT1")
        Dim mTel1 = sx_GetString("C_TEL1")
        Dim mMovel1 = sx_GetString("C_TELMOV1")
        Dim mNome2 = sx_GetString("C_CONTACT2")
        Dim mTel2 = sx_GetString("C_TEL2")
        Dim mMovel2 = sx_GetString("C_TELMOV2")
        Dim mNome3 = sx_GetString("C_CONTACT3")
        Dim mTel3 = sx_GetString("C_TEL3")
        Dim mMovel3 = sx_GetString("C_TELMOV3")
        Dim mNotes = Trim(sx_GetString("C_NOTES"))
        Dim mDirecx = Trim(sx_GetString("C_DIRECT"))

        ' C_ANIV, C_EQUIP and C_DIRECT are taken from the stored client record, so edits to sAniv,
        ' sSystem and sDirect print only after Save. Subject, VER, EQUIP and COM come from the
        ' screen.
        mAniv = Trim(sx_GetString("C_ANIV"))
        mSystem = Trim(sx_GetString("C_EQUIP"))

        Dim mSubs = Trim(sx_GetString("C_SUBST"))

        Dim mType2
        ' Maps the one-letter type to a word, for example P gives Particular. Any other value
        ' passes through unchanged.
        If mType = "E" Then
            mType2 = "Empresa"
        ElseIf mType = "P" Then
            mType2 = "Particular"
        ElseIf mType = "G" Then
            mType2 = "Governo"
        Else
            mType2 = mType
        End If

        ' Switches to the temporary table, appends a blank row, and fills it. The table only ever
        ' receives this one row.
        sx_Select(CShort(old_sx))
        sx_AppendBlank()
        sx_PutString("C_CLIENT", mCliCode)
        sx_PutString("C_NAME", mCliName)
        sx_PutString("C_CONTACT", mContact)
        sx_PutString("C_TITLE", mTitle)
        sx_PutString("C_SIN", mSIN)
        sx_PutString("C_ADDR_1", mAddr_1)
        sx_PutString("C_ADDR_2", mAddr_2)
        sx_PutString("C_CITY", mCity)
        sx_PutString("C_POSTAL", mPostal)
        sx_PutString("C_PTL_NM", mPtlNm)
        sx_PutString("C_COUNTRY", mCountry)
        sx_PutString("C_PHONE1", mPhone1)
        sx_PutString("C_PHONE2", mPhone2)
        sx_PutString("C_PHONE3", mPhone3)
        sx_PutString("C_PHONE4", mPhone4)
        sx_PutString("C_TYPE", mType2)
        sx_PutString("C_REGION", mAreaReg)
        sx_PutString("C_GRUPO", mGrupo)
        sx_PutString("C_VEND", Mid(sVend.Text, 1, 4))

        sx_PutString("C_CONTACT1", mNome1)
        sx_PutString("C_TEL1", mTel1)
        sx_PutString("C_TELMOV1", mMovel1)
        sx_PutString("C_CONTACT2", mNome2)
        sx_PutString("C_TEL2", mTel2)
        sx_PutString("C_TELMOV2", mMovel2)
        sx_PutString("C_CONTACT3", mNome3)
        sx_PutString("C_TEL3", mTel3)
        sx_PutString("C_TELMOV3", mMovel3)
        sx_PutString("C_NOTES", mNotes)
        sx_PutString("C_DIRECT", mDirecx)

        sx_PutString("C_ANIV", mAniv)
        sx_PutString("C_EQUIP", mSystem)

        sx_PutString("C_SUBST", mSubs)

        sx_PutString("C_ASSUNTO", sAssunto.Text)

        sx_PutString("C_VER1", sVer1.Text)
        sx_PutString("C_VER2", sVer2.Text)
        sx_PutString("C_VER3", sVer3.Text)
        sx_PutString("C_VER4", sVer4.Text)
        sx_PutString("C_VER5", sVer5.Text)

        sx_PutString("C_EQUIP1", sEquip1.Text)
        sx_PutString("C_EQUIP2", sEquip2.Text)
        sx_PutString("C_EQUIP3", sEquip3.Text)
        sx_PutString("C_EQUIP4", sEquip4.Text)
        sx_PutString("C_EQUIP5", sEquip5.Text)
        sx_PutString("C_EQUIP6", sEquip6.Text)
        sx_PutString("C_EQUIP7", sEquip7.Text)
        sx_PutString("C_EQUIP8", sEquip8.Text)

        sx_PutString("C_COM1", sCom1.Text)
        sx_PutString("C_COM2", sCom2.Text)
        sx_PutString("C_COM3", sCom3.Text)
        sx_PutString("C_COM4", sCom4.Text)
        sx_PutString("C_COM5", sCom5.Text)
        sx_PutString("C_COM6", sCom6.Text)
        sx_PutString("C_COM7", sCom7.Text)
        sx_PutString("C_COM8", sCom8.Text)

        Dim mInstr01, mInstr02, mInstr03, mInstr04

        ' Splits the notes into four slices of 240 characters. A 500-character note gives
        ' characters 1 to 240, 241 to 480, and 481 to 500, and the fourth slice is empty. Anything
        ' past character 960 is not printed.
        Dim mInic = 1
        mInstr01 = Trim(Mid(sInstr.Text, mInic, 240))
        mInic = mInic + 240
        mInstr02 = Trim(Mid(sInstr.Text, mInic, 240))
        mInic = mInic + 240
        mInstr03 = Trim(Mid(sInstr.Text, mInic, 240))
        mInic = mInic + 240
        mInstr04 = Trim(Mid(sInstr.Text, mInic, 240))

        ' Empty slices are skipped, leaving those fields blank in the new row.
        If Len(Trim(mInstr01)) > 0 Then
            sx_PutString("C_INSTR01", mInstr01)
        End If

        If Len(Trim(mInstr02)) > 0 Then
            sx_PutString("C_INSTR02", mInstr02)
        End If

        If Len(Trim(mInstr03)) > 0 Then
            sx_PutString("C_INSTR03", mInstr03)
        End If

        If Len(Trim(mInstr04)) > 0 Then
            sx_PutString("C_INSTR04", mInstr04)
        End If

        sx_Commit()

        ' Closes every open area, including NORVALIA and the temporary table, so the report can
        ' read the file.
        sx_CloseAll()

    End Function

    ''' <summary>
    ''' Writes the three editable client fields to NORVALIA at mClientRec, then the sheet fields to
    ''' PCFMKT at mActualRec. It finishes with the notes. The form stays open afterwards.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim Ret

        Ret = xUse(fNORVALIA, "RW")

        sx_Go(mClientRec)
        ' Locks the client record before the three field writes below.
        sx_Rlock(sx_RecNo())

        sx_PutString("C_DIRECT", sDirect.Text)
        sx_PutString("C_EQUIP", sSystem.Text)
        sx_PutString("C_ANIV", sAniv.Text)


        sx_Commit()

        sx_Close()

        Ret = xUse(fPCFMKT, "RW")

        sx_Go(mActualRec)

        ' Stores the full list text, code and name together, not only the four-character code used
        ' for printing.
        sx_PutString("K_VEND", sVend.Text)
        sx_PutString("K_ASSUNTO", sAssunto.Text)

        sx_PutString("K_VER1", sVer1.Text)
        sx_PutString("K_VER2", sVer2.Text)
        sx_PutString("K_VER3", sVer3.Text)
        sx_PutString("K_VER4", sVer4.Text)
        sx_PutString("K_VER5", sVer5.Text)

        sx_PutString("K_EQUIP1", sEquip1.Text)
        sx_PutString("K_EQUIP2", sEquip2.Text)
        sx_PutString("K_EQUIP3", sEquip3.Text)
        sx_PutString("K_EQUIP4", sEquip4.Text)
        sx_PutString("K_EQUIP5", sEquip5.Text)
        sx_PutString("K_EQUIP6", sEquip6.Text)
        sx_PutString("K_EQUIP7", sEquip7.Text)
        sx_PutString("K_EQUIP8", sEquip8.Text)

        sx_PutString("K_COM1", sCom1.Text)
        sx_PutString("K_COM2", sCom2.Text)
        sx_PutString("K_COM3", sCom3.Text)
        sx_PutString("K_COM4", sCom4.Text)
        sx_PutString("K_COM5", sCom5.Text)
        sx_PutString("K_COM6", sCom6.Text)
        sx_PutString("K_COM7", sCom7.Text)
        sx_PutString("K_COM8", sCom8.Text)

        sx_Commit()

        sx_Close()

        ' Compared trimmed on both sides, so changes only in leading or trailing spaces are not
        ' saved.
        If mOrigNotes <> Trim(sInstr.Text) Then
            xSaveNotes("K", mActNumber, Trim(sInstr.Text))
        End If

    End Sub


End Class
