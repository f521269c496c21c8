' Provides a Windows form for adding or editing one record of the table opened through
' XUSE(fPCFXPP, ...), using the Apollo API. The record holds a group, class, description and
' journal, plus nine account slots, each with an account, a debit/credit choice, a type and an
' append flag. The form's functions and buttons read or write the record at position mPointer1,
' and the Prev and Next buttons move that position through the order set by the "PCFXPP1" tag.
' mFunction chooses the mode: "Modify" edits an existing record, and any other value appends a new
' one. Each routine opens the table, works on it and closes it again.
Imports Apollo.ApolloAPI

Public Class PCFXPP_Item

    ''' <summary>
    ''' Set to True once the group, debit/credit and type drop-down lists have been filled.
    ''' xClearScreen runs again after each add, and without this flag every call would append the
    ''' same rows again.
    ''' </summary>
    Private mRowsLoaded As Boolean = False

    ''' <summary>
    ''' xClearScreen must run before xLoadEntry. It fills the drop-down rows and sets defaults, and
    ''' xLoadEntry then overwrites the field values from the record.
    ''' </summary>
    Private Sub PCFXPP_Item_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If mFunction = "Modify" Then
            Me.Text = "Modifica Iten de Lançamento"
        Else
            Me.Text = "Adiciona Iten de Lançamento"
        End If

        xClearScreen()

        If mFunction = "Modify" Then
            xLoadEntry()
        Else
            ' In add mode record 1 is still read into the form, so the fields start with that
            ' record's values rather than blank ones. Prev and Next are hidden because this mode
            ' has no current record to move from.
            mPointer1 = 1
            xLoadEntry()
            btnNext.Visible = False
            btnPrev.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Closes the form by disposing it, without saving.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Opens the table in shared mode and moves to record mPointer1 in the "PCFXPP1" order. It
    ''' copies each stored field into its control, covering the header fields and then slots 1 to 9,
    ''' and closes the table before returning. Prev, Next and Load all set mPointer1 before calling
    ''' this.
    ''' </summary>
    Public Function xLoadEntry()
        Dim xRet As Object
        xRet = XUSE(fPCFXPP, "SHARE")
        sx_SetOrder(sx_TagArea("PCFXPP1"))
        sx_Go(mPointer1)

        sGrupo.EditText = sx_GetString("C_GRUPO")
        sClasse.Text = sx_GetString("C_CLASSE")
        sDescr.Text = sx_GetString("C_DESCR")
        sDiario.Text = sx_GetString("C_DIARIO")

        sConta1.Text = sx_GetString("C_CONTA1")
        sDbCr1.EditText = sx_GetString("C_DBIND1")
        sTipo1.EditText = sx_GetString("C_TYPE1")
        ' The append flag is read as a logical field. In each of the nine slots the same four
        ' fields follow the same pattern, with the slot number at the end of the field name.
        CheckBox1.Checked = sx_GetLogical("C_APPEND1")

        sConta2.Text = sx_GetString("C_CONTA2")
        sDbCr2.EditText = sx_GetString("C_DBIND2")
        sTipo2.EditText = sx_GetString("C_TYPE2")
        CheckBox2.Checked = sx_GetLogical("C_APPEND2")

        sConta3.Text = sx_GetString("C_CONTA3")
        sDbCr3.EditText = sx_GetString("C_DBIND3")
        sTipo3.EditText = sx_GetString("C_TYPE3")
        CheckBox3.Checked = sx_GetLogical("C_APPEND3")

        sConta4.Text = sx_GetString("C_CONTA4")
        sDbCr4.EditText = sx_GetString("C_DBIND4")
        sTipo4.EditText = sx_GetString("C_TYPE4")
        CheckBox4.Checked = sx_GetLogical("C_APPEND4")

        sConta5.Text = sx_GetString("C_CONTA5")
        sDbCr5.EditText = sx_GetString("C_DBIND5")
        sTipo5.EditText = sx_GetString("C_TYPE5")
        CheckBox5.Checked = sx_GetLogical("C_APPEND5")

        sConta6.Text = sx_GetString("C_CONTA6")
        sDbCr6.EditText = sx_GetString("C_DBIND6")
        sTipo6.EditText = sx_GetString("C_TYPE6")
        CheckBox6.Checked = sx_GetLogical("C_APPEND6")

        sConta7.Text = sx_GetString("C_CONTA7")
        sDbCr7.EditText = sx_GetString("C_DBIND7")
        sTipo7.EditText = sx_GetString("C_TYPE7")
        CheckBox7.Checked = sx_GetLogical("C_APPEND7")

        sConta8.Text = sx_GetString("C_CONTA8")
        sDbCr8.EditText = sx_GetString("C_DBIND8")
        sTipo8.EditText = sx_GetString("C_TYPE8")
        CheckBox8.Checked = sx_GetLogical("C_APPEND8")

        sConta9.Text = sx_GetString("C_CONTA9")
        sDbCr9.EditText = sx_GetString("C_DBIND9")
        sTipo9.EditText = sx_GetString("C_TYPE9")
        CheckBox9.Checked = sx_GetLogical("C_APPEND9")

        ' Closing here keeps the table from staying open, because every other routine opens it
        ' again on its own.
        sx_Close()

    End Function

    ''' <summary>
    ''' Saving runs in three stages: required-field checks, a key uniqueness check, then the write.
    ''' Only slot 1 is required, so slots 2 to 9 may stay blank.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Each failed check adds its own line, separated by CRLF, so the user sees every problem
        ' in one message box.
        Dim cMessage As String = ""
        If Trim(sGrupo.EditText) = "" Then
            cMessage = "Grupo é obrigatório"
        End If
        If Trim(sClasse.Text) = "" Then
            If cMessage <> "" Then
                cMessage = cMessage & vbCrLf
            End If
            cMessage = cMessage & "Classe é obrigatório"
        End If
        If Trim(sDescr.Text) = "" Then
            If cMessage <> "" Then
                cMessage = cMessage & vbCrLf
            End If
            cMessage = cMessage & "Descrição é obrigatório"
        End If
        If Trim(sConta1.Text) = "" Then
            If cMessage <> "" Then
                cMessage = cMessage & vbCrLf
            End If
            cMessage = cMessage & "Pelo menos um nº de Conta tem de ser introduzido"
        End If

        ' A blank Db/Cr or Tipo in slot 1 counts as missing. The first row of those lists is
        ' blank, so it fails this check.
        If Trim(sDbCr1.EditText) = "" Then
            If cMessage <> "" Then
                cMessage = cMessage & vbCrLf
            End If
            cMessage = cMessage & "Indique Débito ou Crédito"
        End If
        If Trim(sTipo1.EditText) = "" Then
            If cMessage <> "" Then
                cMessage = cMessage & vbCrLf
            End If
            cMessage = cMessage & "Tipo Inválido"
        End If

        ' The key is checked only when all required fields are filled in, so an incomplete form
        ' never opens the table here.
        If cMessage = "" Then
            Dim mExist As Object = False
            Dim nFoundRec As Object = 0
            Dim cSubChave As String
            ' The key is the first letter of the group followed by the trimmed class. For example,
            ' group "CLIENTES" and class " 10 " give "C10".
            cSubChave = Mid(sGrupo.EditText, 1, 1) & Trim(sClasse.Text)
            XUSE(fPCFXPP, "SHARE")
            sx_SetOrder(sx_TagArea("PCFXPP1"))
            sx_Seek(cSubChave)
            ' A result of -1 is treated as True here, which is the VB value of True. When the key
            ' is found, its record number is kept so it can be compared with mPointer1.
            If sx_Found() = -1 Then
                mExist = True
                nFoundRec = sx_RecNo()
            End If
            sx_Close()
            ' In Modify mode the key must already exist on the record being edited. In Add mode it
            ' must not exist.
            If mFunction = "Modify" Then
                ' If the key was found on a different record than the one being edited, the class
                ' or group was changed to a key that another record already uses. The cMessage
                ' text is empty at this point, so no separator is needed.
                If mExist = False Then
                    cMessage = cMessage & "Chave " & cSubChave & " não existe"
                ElseIf nFoundRec <> mPointer1 Then
                    cMessage = cMessage & "Chave " & cSubChave & " já existe"
                End If
            Else
                If mExist = True Then
                    cMessage = cMessage & "Chave " & cSubChave & " já existe"
                End If
            End If
        End If

        If Trim(cMessage) <> "" Then
            MsgBox(cMessage, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The table is opened in exclusive mode for the write, unlike the shared opens used for
        ' reading.
        Dim xRet As Object
        xRet = XUSE(fPCFXPP, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFXPP1"))
        If mFunction = "Modify" Then
            sx_Go(mPointer1)
        Else
            ' In add mode a blank record is appended. Its position becomes the current record that
            ' the field writes below fill in.
            sx_AppendBlank()
        End If
        sx_Rlock(sx_RecNo())

        sx_PutString("C_GRUPO", sGrupo.EditText)
        sx_PutString("C_CLASSE", sClasse.Text)
        sx_PutString("C_DESCR", sDescr.Text)
        sx_PutString("C_DIARIO", sDiario.Text)

        sx_PutString("C_CONTA1", sConta1.Text)
        sx_PutString("C_DBIND1", sDbCr1.EditText)
        sx_PutString("C_TYPE1", sTipo1.EditText)
        ' CheckState is passed as the logical value, repeating the append flag for each of the
        ' nine slots.
        sx_PutLogical("C_APPEND1", CheckBox1.CheckState)

        sx_PutString("C_CONTA2", sConta2.Text)
        sx_PutString("C_DBIND2", sDbCr2.EditText)
        sx_PutString("C_TYPE2", sTipo2.EditText)
        sx_PutLogical("C_APPEND2", CheckBox2.CheckState)

        sx_PutString("C_CONTA3", sConta3.Text)
        sx_PutString("C_DBIND3", sDbCr3.EditText)
        sx_PutString("C_TYPE3", sTipo3.EditText)
        sx_PutLogical("C_APPEND3", CheckBox3.CheckState)

        sx_PutString("C_CONTA4", sConta4.Text)
        sx_PutString("C_DBIND4", sDbCr4.EditText)
        sx_PutString("C_TYPE4", sTipo4.EditText)
        sx_PutLogical("C_APPEND4", CheckBox4.CheckState)

        sx_PutString("C_CONTA5", sConta5.Text)
        sx_PutString("C_DBIND5", sDbCr5.EditText)
        sx_PutString("C_TYPE5", sTipo5.EditText)
        sx_PutLogical("C_APPEND5", CheckBox5.CheckState)

        sx_PutString("C_CONTA6", sConta6.Text)
        sx_PutString("C_DBIND6", sDbCr6.EditText)
        sx_PutString("C_TYPE6", sTipo6.EditText)
        sx_PutLogical("C_APPEND6", CheckBox6.CheckState)

        sx_PutString("C_CONTA7", sConta7.Text)
        sx_PutString("C_DBIND7", sDbCr7.EditText)
        sx_PutString("C_TYPE7", sTipo7.EditText)
        sx_PutLogical("C_APPEND7", CheckBox7.CheckState)

        sx_PutString("C_CONTA8", sConta8.Text)
        sx_PutString("C_DBIND8", sDbCr8.EditText)
        sx_PutString("C_TYPE8", sTipo8.EditText)
        sx_PutLogical("C_APPEND8", CheckBox8.CheckState)

        sx_PutString("C_CONTA9", sConta9.Text)
        sx_PutString("C_DBIND9", sDbCr9.EditText)
        sx_PutString("C_TYPE9", sTipo9.EditText)
        sx_PutLogical("C_APPEND9", CheckBox9.CheckState)

        ' The changes are committed before the close. After a modify, the form stays on the same
        ' record. After an add, the form is cleared for the next entry, and mPointer1 is not moved
        ' to the new record.
        sx_Commit()
        sx_Close()
        If mFunction = "Modify" Then
            MsgBox("Alterou a entrada", MsgBoxStyle.Exclamation)
        Else
            xClearScreen()
        End If
    End Sub

    ''' <summary>
    ''' Sets up the group, debit/credit and type drop-downs and resets every field to its default.
    ''' List rows are added only on the first call, guarded by mRowsLoaded, but headers, visible row
    ''' counts and default selections are set again on each call.
    ''' </summary>
    Public Function xClearScreen()
        sGrupo.AllHeaderCaptions = "Grupo"
        sGrupo.MaxVisible = 3
        ' The array has four slots, but only indexes 0 to 2 are filled and added as rows.
        Dim cGroups(3) As String
        cGroups(0) = "CLIENTES"
        cGroups(1) = "FORNECEDORES"
        cGroups(2) = "RECEBIMENTOS"
        Dim i As Integer
        If Not mRowsLoaded Then
            For i = 0 To 2
                sGrupo.AddRow()
                sGrupo.ItemText(i, 0) = cGroups(i)
            Next
        End If
        sGrupo.EditText = cGroups(0)

        sDbCr1.AllHeaderCaptions = "Db/Cr"
        sDbCr2.AllHeaderCaptions = "Db/Cr"
        sDbCr3.AllHeaderCaptions = "Db/Cr"
        sDbCr4.AllHeaderCaptions = "Db/Cr"
        sDbCr5.AllHeaderCaptions = "Db/Cr"
        sDbCr6.AllHeaderCaptions = "Db/Cr"
        sDbCr7.AllHeaderCaptions = "Db/Cr"
        sDbCr8.AllHeaderCaptions = "Db/Cr"
        sDbCr9.AllHeaderCaptions = "Db/Cr"
        sDbCr1.MaxVisible = 3
        sDbCr2.MaxVisible = 3
        sDbCr3.MaxVisible = 3
        sDbCr4.MaxVisible = 3
        sDbCr5.MaxVisible = 3
        sDbCr6.MaxVisible = 3
        sDbCr7.MaxVisible = 3
        sDbCr8.MaxVisible = 3
        sDbCr9.MaxVisible = 3

        ' Index 0 is a single space, so a slot left at this default fails the Db/Cr check in
        ' btnSave for slot 1.
        Dim cDbCr(3) As String
        cDbCr(0) = " "
        cDbCr(1) = "DÉBITO"
        cDbCr(2) = "CRÉDITO"
        If Not mRowsLoaded Then
            For i = 0 To 2
                sDbCr1.AddRow()
                sDbCr1.ItemText(i, 0) = cDbCr(i)
                sDbCr2.AddRow()
                sDbCr2.ItemText(i, 0) = cDbCr(i)
                sDbCr3.AddRow()
                sDbCr3.ItemText(i, 0) = cDbCr(i)
                sDbCr4.AddRow()
                sDbCr4.ItemText(i, 0) = cDbCr(i)
                sDbCr5.AddRow()
                sDbCr5.ItemText(i, 0) = cDbCr(i)
                sDbCr6.AddRow()
                sDbCr6.ItemText(i, 0) = cDbCr(i)
                sDbCr7.AddRow()
                sDbCr7.ItemText(i, 0) = cDbCr(i)
                sDbCr8.AddRow()
                sDbCr8.ItemText(i, 0) = cDbCr(i)
                sDbCr9.AddRow()
                sDbCr9.ItemText(i, 0) = cDbCr(i)
            Next
        End If
        sDbCr1.EditText = cDbCr(0)
        sDbCr2.EditText = cDbCr(0)
        sDbCr3.EditText = cDbCr(0)
        sDbCr4.EditText = cDbCr(0)
        sDbCr5.EditText = cDbCr(0)
        sDbCr6.EditText = cDbCr(0)
        sDbCr7.EditText = cDbCr(0)
        sDbCr8.EditText = cDbCr(0)
        sDbCr9.EditText = cDbCr(0)

        sTipo1.AllHeaderCaptions = "Tipo"
        sTipo2.AllHeaderCaptions = "Tipo"
        sTipo3.AllHeaderCaptions = "Tipo"
        sTipo4.AllHeaderCaptions = "Tipo"
        sTipo5.AllHeaderCaptions = "Tipo"
        sTipo6.AllHeaderCaptions = "Tipo"
        sTipo7.AllHeaderCaptions = "Tipo"
        sTipo8.AllHeaderCaptions = "Tipo"
        sTipo9.AllHeaderCaptions = "Tipo"
        sTipo1.MaxVisible = 8
        sTipo2.MaxVisible = 8
        sTipo3.MaxVisible = 8
        sTipo4.MaxVisible = 8
        sTipo5.MaxVisible = 8
        sTipo6.MaxVisible = 8
        sTipo7.MaxVisible = 8
        sTipo8.MaxVisible = 8
        sTipo9.MaxVisible = 8
        ' The array has 19 slots, but only indexes 0 to 17 are filled and added to each of the
        ' nine type lists.
        Dim [cType](18) As String
        [cType](0) = "   "
        [cType](1) = "TOT"
        [cType](2) = "NET23"
        [cType](3) = "NET21"
        [cType](4) = "NET20"
        [cType](5) = "NET13"
        [cType](6) = "NET12"
        [cType](7) = "NET06"
        [cType](8) = "NET05"
        [cType](9) = "IVA23"
        [cType](10) = "IVA21"
        [cType](11) = "IVA20"
        [cType](12) = "IVA13"
        [cType](13) = "IVA12"
        [cType](14) = "IVA06"
        [cType](15) = "IVA05"
        [cType](16) = "DESCT"
        [cType](17) = "RECBD"
        If Not mRowsLoaded Then
            For i = 0 To 17
                sTipo1.AddRow()
                sTipo1.ItemText(i, 0) = [cType](i)
                sTipo2.AddRow()
                sTipo2.ItemText(i, 0) = [cType](i)
                sTipo3.AddRow()
                sTipo3.ItemText(i, 0) = [cType](i)
                sTipo4.AddRow()
                sTipo4.ItemText(i, 0) = [cType](i)
                sTipo5.AddRow()
                sTipo5.ItemText(i, 0) = [cType](i)
                sTipo6.AddRow()
                sTipo6.ItemText(i, 0) = [cType](i)
                sTipo7.AddRow()
                sTipo7.ItemText(i, 0) = [cType](i)
                sTipo8.AddRow()
                sTipo8.ItemText(i, 0) = [cType](i)
                sTipo9.AddRow()
                sTipo9.ItemText(i, 0) = [cType](i)
            Next
            ' The flag is set only after all three list blocks have run in the same call. The
            ' group and debit/credit blocks therefore depend on the type block to mark the lists
            ' as filled.
            mRowsLoaded = True
        End If
        sTipo1.EditText = [cType](0)
        sTipo2.EditText = [cType](0)
        sTipo3.EditText = [cType](0)
        sTipo4.EditText = [cType](0)
        sTipo5.EditText = [cType](0)
        sTipo6.EditText = [cType](0)
        sTipo7.EditText = [cType](0)
        sTipo8.EditText = [cType](0)
        sTipo9.EditText = [cType](0)

        sConta1.Text = ""
        sConta2.Text = ""
        sConta3.Text = ""
        sConta4.Text = ""
        sConta5.Text = ""
        sConta6.Text = ""
        sConta7.Text = ""
        sConta8.Text = ""
        sConta9.Text = ""
        sClasse.Text = ""
        sDescr.Text = ""
        sDiario.Text = ""
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox7.Checked = False
        CheckBox8.Checked = False
        CheckBox9.Checked = False

    End Function


    ''' <summary>
    ''' Moves one record back in "PCFXPP1" order starting from mPointer1. At the beginning of the
    ''' file it leaves mPointer1 and the form unchanged.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Dim xRet As Object
        xRet = XUSE(fPCFXPP, "RW")
        sx_SetOrder(sx_TagArea("PCFXPP1"))

        sx_Go(mPointer1)
        sx_Skip(-1)
        ' The table is closed before the message and the early exit, so it is not left open.
        If sx_Bof() = -1 Then
            sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The new position is saved and the table closed before xLoadEntry, because xLoadEntry
        ' opens the table again itself.
        mPointer1 = sx_RecNo()
        sx_Close()
        xLoadEntry()
    End Sub

    ''' <summary>
    ''' Moves one record forward in "PCFXPP1" order, mirroring btnPrev_Click. At the end of the file
    ''' mPointer1 is left unchanged.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim xRet As Object
        xRet = XUSE(fPCFXPP, "RW")
        sx_SetOrder(sx_TagArea("PCFXPP1"))

        sx_Go(mPointer1)
        sx_Skip(1)
        ' At the end of the file, the table is closed and the current record stays on screen.
        If sx_Eof() = -1 Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        mPointer1 = sx_RecNo()
        sx_Close()
        xLoadEntry()
    End Sub

End Class
