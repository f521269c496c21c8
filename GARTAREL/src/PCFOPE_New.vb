' Registers a new operator. On load, the permission controls are preset from Dranovik1.mOperType.
' On save, the code and name are validated and the next free four-digit operator id is taken from
' the R_OPER_ID counter. The operator and its rights are then written to PCFOPE, a profile row
' goes to PCFOPP, and the F0000 template tables are copied into per-operator files named with that
' id. The photo path saved in PCFOPP comes from sPhoto, which is filled either by a TWAIN scan
' saved as JPEG or by a file picker. Each table step opens a file through DranovikX.XUSE and
' closes it with sx_close before the next one opens, so the sx_ calls in between act on the table
' just opened.
Imports Apollo.ApolloAPI
Imports GdPicturePro4
Imports System.IO

Public Class PCFOPE_New


    ''' <summary>
    ''' The start date is set to today. Only "M" and "S" preset the controls; any other mOperType
    ''' leaves the designer defaults. "M" picks index 0 on every rights group and ticks every box.
    ''' "S" picks index 1 and clears every box except sPCF0M6, which stays ticked in both cases.
    ''' </summary>
    Private Sub PCFOPE_New_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        '██ Set Licence Number

        Me.Imaging1.SetLicenseNumber("YOUR-GDPICTURE-LICENSE-NUMBER")
        Me.Viewer1.SetLicenseNumber("YOUR-GDPICTURE-LICENSE-NUMBER")


        sInicio.Text = Today()
        If Dranovik1.mOperType = "M" Then
            sMaster.Checked = True
            sWELNORIA4.Checked = True
            sAuthEnc.Checked = True
            sAuth1.CheckedIndex = 0
            sAuth2.CheckedIndex = 0
            sAuth4.CheckedIndex = 0
            sAuth5.CheckedIndex = 0
            sAuth7.CheckedIndex = 0
            sAuth15.CheckedIndex = 0
            sAuth20.CheckedIndex = 0
            sAuth21.CheckedIndex = 0
            sAuth23.CheckedIndex = 0
            sAuth27.CheckedIndex = 0
            sAuth28.CheckedIndex = 0
            sAuthOpe.Checked = True
            sAuthCob.Checked = True
            sAuthPag.Checked = True
            sAuthRen.Checked = True
            sAuthCre.Checked = True
            sAuthCli.Checked = True
            sAuthFor.Checked = True
            sAuthPro.Checked = True
            sAuthEnc.Checked = True
            sAuthBob.Checked = True
            sOperLim.Checked = True
            sPCF0O4.Checked = True
            sWELNORIA1.Checked = True
            sWELNORIA2.Checked = True
            sWELNORIA4.Checked = True
            sWELNORIA7.Checked = True
            sPCF0M1.Checked = True
            sPCF0M2.Checked = True
            sPCF0M4.Checked = True
            sPCF0M6.Checked = True
        ElseIf Dranovik1.mOperType = "S" Then
            sMaster.Checked = False
            sWELNORIA4.Checked = False
            sAuthEnc.Checked = False
            sAuth1.CheckedIndex = 1
            sAuth2.CheckedIndex = 1
            sAuth4.CheckedIndex = 1
            sAuth5.CheckedIndex = 1
            sAuth7.CheckedIndex = 1
            sAuth15.CheckedIndex = 1
            sAuth20.CheckedIndex = 1
            sAuth21.CheckedIndex = 1
            sAuth23.CheckedIndex = 1
            sAuth27.CheckedIndex = 1
            sAuth28.CheckedIndex = 1
            sAuthOpe.Checked = False
            sAuthCob.Checked = False
            sAuthPag.Checked = False
            sAuthRen.Checked = False
            sAuthCre.Checked = False
            sAuthCli.Checked = False
            sAuthFor.Checked = False
            sAuthPro.Checked = False
            sAuthEnc.Checked = False
            sAuthBob.Checked = False
            sOperLim.Checked = False
            sPCF0O4.Checked = False
            sWELNORIA1.Checked = False
            sWELNORIA2.Checked = False
            sWELNORIA4.Checked = False
            sWELNORIA7.Checked = False
            sPCF0M1.Checked = False
            sPCF0M2.Checked = False
            sPCF0M4.Checked = False
            sPCF0M6.Checked = True
        End If

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing closes the form without saving, so nothing entered is kept.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The save button hands everything to xSaveOpe, and its return value is not used.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        xSaveOpe()
    End Sub

    ''' <summary>
    ''' Runs in four stages that must keep this order: validation, id allocation, record inserts,
    ''' template copies. Nothing is written unless validation passes. After that there is no
    ''' rollback, so if a later step throws, the counter and any records already committed stay.
    ''' </summary>
    Function xSaveOpe()
        Dim X7 As Object = ""
        Dim X As Object
        Dim w_ok As Object
        Dim CodOpe As Object
        Dim NewOpe As Object
        Dim i As Object
        Dim j As String
        Dim k As String
        Dim l As String
        Dim m As String
        Dim n As String
        Dim o As String
        Dim p As String
        Dim q As String
        Dim r As String
        Dim s As String
        Dim t As String
        Dim u As String

        ' Errors are gathered in X7 so that every problem found is shown in one message.
        If Trim(sOper.Text) = "" Then
            X7 = "Código de Operador é obrigatório"
        Else
            X = DranovikX.XUSE(Dranovik1.fPCFOPE, "RW")
            Call sx_setorder(sx_tagarea("PCFOPE"))
            ' The code is padded or cut to four characters to match the key, so "AB" is sought as
            ' "AB  " and "ABCDE" as "ABCD". sx_eof() = 0 means a record was found, which makes the
            ' code a duplicate.
            Call sx_seek(Mid(sOper.Text + Space(4), 1, 4))
            If sx_eof() = 0 Then X7 = X7 & "Código de Operador já existe"
            Call sx_close()
        End If

        If Trim(sName.Text) = "" Then
            If X7 <> "" Then X7 = X7 & vbCrLf
            X7 = X7 & "Nome do Operador é obrigatório"
        End If

        ' Any message stops the save before any table is opened for writing.
        If Trim(X7) <> "" Then
            MsgBox(X7, vbExclamation)
            Exit Function
        End If

        X = DranovikX.XUSE(Dranovik1.fPCFCNF, "RW")
        ' The operator id counter is read from the first record of the configuration table.
        Call sx_gotop()
        CodOpe = sx_GetString("R_OPER_ID")
        w_ok = True
        While w_ok = True
            ' Adding 10001 and dropping the first digit gives the next number zero-padded to four
            ' digits: "0041" gives 41 + 10001 = 10042, then "0042". The loop steps past every id
            ' whose COL table file already exists and stores the first free one back into
            ' R_OPER_ID.
            NewOpe = Mid(CStr(Val(CodOpe) + 10001), 2, 4)
            MsgBox(NewOpe)
            If File.Exists(Dranovik1.mPath2 + "F" + NewOpe + "COL.dbf") = True Then
                CodOpe = NewOpe
            Else
                Call sx_putstring("R_OPER_ID", NewOpe)
                w_ok = False
            End If
        End While
        Call sx_close()

        X = DranovikX.XUSE(Dranovik1.fPCFOPE, "RW")
        Call sx_setorder(sx_tagarea("PCFOPE"))
        ' A blank record is appended and locked, each field is filled in, and sx_commit writes the
        ' record before the table is closed.
        Call sx_AppendBlank()
        Call sx_rlock(sx_recno())
        Call sx_putstring("O_OPER", sOper.Text)
        Call sx_putstring("O_OPER_ID", NewOpe)
        Dranovik1.w_password = ""
        ' Each password is padded or cut to eight characters before DranovikX.xPass. The result is
        ' read back from Dranovik1.w_password, which is cleared before each call so one password's
        ' value cannot carry into the next field.
        Call DranovikX.xPass(Mid(sPass.Text + Space(8), 1, 8))
        Call sx_putstring("O_PASS", Dranovik1.w_password)
        Dranovik1.w_password = ""
        Call DranovikX.xPass(Mid(sPassEnc.Text + Space(8), 1, 8))
        Call sx_putstring("O_PASS_AUT", Dranovik1.w_password)
        Call sx_putstring("O_NAME", sName.Text)
        Call sx_putstring("O_DEPT", sDept.Text)
        Call sx_putstring("O_EXT", sExt.Text)
        ' O_MASTER holds "XX" for a master operator and two spaces otherwise.
        Call sx_putstring("O_MASTER", IIf(sMaster.Checked = True, "XX", Space(2)))
        ' Radio indexes 0, 1 and 2 map to "RW", "RO" and "AD". Any other index makes Switch return
        ' Nothing.
        Call sx_putstring("O_AUTH01", Switch(sAuth1.CheckedIndex = 0, "RW", sAuth1.CheckedIndex = 1, "RO", sAuth1.CheckedIndex = 2, "AD"))
        Call sx_putstring("O_AUTH02", Switch(sAuth2.CheckedIndex = 0, "RW", sAuth2.CheckedIndex = 1, "RO", sAuth2.CheckedIndex = 2, "AD"))
        Call sx_putstring("O_AUTH04", Switch(sAuth4.CheckedIndex = 0, "RW", sAuth4.CheckedIndex = 1, "RO", sAuth4.CheckedIndex = 2, "AD"))
        Call sx_putstring("O_AUTH05", Switch(sAuth5.CheckedIndex = 0, "RW", sAuth5.CheckedIndex = 1, "RO", sAuth5.CheckedIndex = 2, "AD"))
        Call sx_putstring("O_AUTH07", Switch(sAuth7.CheckedIndex = 0, "RW", sAuth7.CheckedIndex = 1, "RO", sAuth7.CheckedIndex = 2, "AD"))
        Call sx_putstring("O_AUTH15", Switch(sAuth15.CheckedIndex = 0, "RW", sAuth15.CheckedIndex = 1, "RO", sAuth15.CheckedIndex = 2, "AD"))
        Call sx_putstring("O_AUTH20", Switch(sAuth20.CheckedIndex = 0, "RW", sAuth20.CheckedIndex = 1, "RO", sAuth20.CheckedIndex = 2, "AD"))
        Call sx_putstring("O_AUTH21", Switch(sAuth21.CheckedIndex = 0, "RW", sAuth21.CheckedIndex = 1, "RO", sAuth21.CheckedIndex = 2, "AD"))
        Call sx_putstring("O_AUTH23", Switch(sAuth23.CheckedIndex = 0, "RW", sAuth23.CheckedIndex = 1, "RO", sAuth23.CheckedIndex = 2, "AD"))
        Call sx_putstring("O_AUTH27", Switch(sAuth27.CheckedIndex = 0, "RW", sAuth27.CheckedIndex = 1, "RO", sAuth27.CheckedIndex = 2, "AD"))
        Call sx_putstring("O_AUTH28", Switch(sAuth28.CheckedIndex = 0, "RW", sAuth28.CheckedIndex = 1, "RO", sAuth28.CheckedIndex = 2, "AD"))
        ' Each box is stored as "S" when ticked and "N" when not.
        Call sx_putstring("O_AUTH_OPE", IIf(sAuthOpe.Checked = True, "S", "N"))
        Call sx_putstring("O_AUTH_COB", IIf(sAuthCob.Checked = True, "S", "N"))
        Call sx_putstring("O_AUTH_PAG", IIf(sAuthPag.Checked = True, "S", "N"))
        Call sx_putstring("O_AUTH_REN", IIf(sAuthRen.Checked = True, "S", "N"))
        Call sx_putstring("O_AUTH_CRE", IIf(sAuthCre.Checked = True, "S", "N"))
        Call sx_putstring("O_AUTH_CLI", IIf(sAuthCli.Checked = True, "S", "N"))
        Call sx_putstring("O_AUTH_FOR", IIf(sAuthFor.Checked = True, "S", "N"))
        Call sx_putstring("O_AUTH_PRO", IIf(sAuthPro.Checked = True, "S", "N"))
        Call sx_putstring("O_AUTH_ENC", IIf(sAuthEnc.Checked = True, "S", "N"))
        Call sx_putstring("O_AUTH_BOB", IIf(sAuthBob.Checked = True, "S", "N"))
        Call sx_putstring("O_OPER_LIM", IIf(sOperLim.Checked = True, "S", "N"))
        Call sx_putstring("O_PCF0O4", IIf(sPCF0O4.Checked = True, "S", "N"))
        Call sx_putstring("WELNORIA1", IIf(sWELNORIA1.Checked = True, "S", "N"))
        Call sx_putstring("WELNORIA2", IIf(sWELNORIA2.Checked = True, "S", "N"))
        Call sx_putstring("WELNORIA4", IIf(sWELNORIA4.Checked = True, "S", "N"))
        Call sx_putstring("WELNORIA7", IIf(sWELNORIA7.Checked = True, "S", "N"))
        Call sx_putstring("O_PCF0M1", IIf(sPCF0M1.Checked = True, "S", "N"))
        Call sx_putstring("O_PCF0M2", IIf(sPCF0M2.Checked = True, "S", "N"))
        Call sx_putstring("O_PCF0M4", IIf(sPCF0M4.Checked = True, "S", "N"))
        Call sx_putstring("O_PCF0M6", IIf(sPCF0M6.Checked = True, "S", "N"))
        Call sx_commit()
        Call sx_close()

        ' PCFOPP gets a second row for the same operator code, holding the name, the sPC text and
        ' the photo path from sPhoto.
        X = DranovikX.XUSE(Dranovik1.fPCFOPP, "RW")
        Call sx_setorder(sx_tagarea("PCFOPP"))
        Call sx_AppendBlank()
        Call sx_rlock(sx_recno())
        Call sx_putstring("O_OPER", sOper.Text)
        Call sx_putstring("O_NAME", sName.Text)
        Call sx_putstring("O_PC", sPC.Text)
        Call sx_putstring("O_PHOTO", sPhoto.Text)
        Call sx_commit()
        Call sx_close()

        ' Each per-operator file copies the matching F0000 template with the new id in place of
        ' 0000. COL, PHO, AGE and EXT get both .DBF and .CDX, while GR1 to GR4 get only .DBF.
        ' File.Copy without an overwrite flag throws if a target already exists, and the id loop
        ' above only checked the COL table.
        j = Dranovik1.mPath2 + "F0000COL.DBF"
        i = Dranovik1.mPath2 + "F" & NewOpe & "COL.DBF"
        File.Copy(j, i)
        k = Dranovik1.mPath2 + "F0000COL.CDX"
        i = Dranovik1.mPath2 + "F" & NewOpe & "COL.CDX"
        File.Copy(k, i)
        l = Dranovik1.mPath2 + "F0000PHO.DBF"
        i = Dranovik1.mPath2 + "F" & NewOpe & "PHO.DBF"
        File.Copy(l, i)
        m = Dranovik1.mPath2 + "F0000PHO.CDX"
        i = Dranovik1.mPath2 + "F" & NewOpe & "PHO.CDX"
        File.Copy(m, i)
        n = Dranovik1.mPath2 + "F0000AGE.DBF"
        i = Dranovik1.mPath2 + "F" & NewOpe & "AGE.DBF"
        File.Copy(n, i)
        o = Dranovik1.mPath2 + "F0000AGE.CDX"
        i = Dranovik1.mPath2 + "F" & NewOpe & "AGE.CDX"
        File.Copy(o, i)
        p = Dranovik1.mPath2 + "F0000EXT.DBF"
        i = Dranovik1.mPath2 + "F" & NewOpe & "EXT.DBF"
        File.Copy(p, i)
        q = Dranovik1.mPath2 + "F0000EXT.CDX"
        i = Dranovik1.mPath2 + "F" & NewOpe & "EXT.CDX"
        File.Copy(q, i)
        r = Dranovik1.mPath2 + "F0000GR1.DBF"
        i = Dranovik1.mPath2 + "F" & NewOpe & "GR1.DBF"
        File.Copy(r, i)
        s = Dranovik1.mPath2 + "F0000GR2.DBF"
        i = Dranovik1.mPath2 + "F" & NewOpe & "GR2.DBF"
        File.Copy(s, i)
        t = Dranovik1.mPath2 + "F0000GR3.DBF"
        i = Dranovik1.mPath2 + "F" & NewOpe & "GR3.DBF"
        File.Copy(t, i)
        u = Dranovik1.mPath2 + "F0000GR4.DBF"
        i = Dranovik1.mPath2 + "F" & NewOpe & "GR4.DBF"
        File.Copy(u, i)

        MsgBox("Novo Operador adicionado ao sistema!", MsgBoxStyle.Information)
    End Function

    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        ' Lets the user choose the TWAIN source that later scans use.
        Me.Imaging1.TwainSelectSource()

    End Sub

    Private Sub btnSavePic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePic.Click
        ' Opens the default source only if none is open yet. It then requests 300 dpi, 8-bit RGB,
        ' with the driver's own dialog and error messages shown.
        If (Me.Imaging1.TwainGetState() < GdPicturePro4.TwainStatus.TWAIN_SOURCE_OPEN) Then Me.Imaging1.TwainOpenDefaultSource()
        Me.Imaging1.TwainSetCurrentResolution(300)
        Me.Imaging1.TwainSetCurrentPixelType(GdPicturePro4.TwainPixelType.TWPT_RGB)
        Me.Imaging1.TwainSetCurrentBitDepth(8)
        Me.Imaging1.TwainSetErrorMessage(True)
        Me.Imaging1.TwainSetHideUI(False)

        ' An id of zero means nothing was acquired, which skips both display and saving.
        Dim imageId = Me.Imaging1.CreateImageFromTwain(Me.Handle.ToInt32())

        If (imageId <> 0) Then
            Me.Viewer1.SetNativeImage(Me.Imaging1.GetNativeImage())
            Me.Viewer1.ImageClosed()
            ' The JPEG is saved at quality 90 under mPath1\PIMAGES, named after the trimmed
            ' Dranovik1.mProduct value.
            Dim strFile As String = Dranovik1.mPath1 + "PIMAGES\IMG_" + Trim(Dranovik1.mProduct) + ".jpg"
            Me.Imaging1.SaveAsJpeg(strFile, 90)
            Me.Imaging1.CloseImage(imageId)
        End If

        ' The source is closed whether or not a scan succeeded.
        Me.Imaging1.TwainCloseSource()

        Me.Refresh()

        ' The photo field names the saved file only when an image was acquired.
        Dim pPath As String = Dranovik1.mPath1 + "PIMAGES"
        ' The same path is built again, so sPhoto names the saved file only after a successful
        ' scan.
        If (imageId <> 0) Then sPhoto.Text = pPath + "\IMG_" + Trim(Dranovik1.mProduct) + ".jpg"
        sPhoto.Refresh()

        ' Fits the scanned image inside the viewer.
        Viewer1.ZoomMode = GdPicturePro4.ViewerZoomMode.ZoomModeFitToControl

    End Sub

    ''' <summary>
    ''' Lets the user pick an existing JPEG or BMP instead of scanning. The filter lists two
    ''' description|pattern pairs, and only a confirmed choice changes sPhoto.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Dim openFileDialog1 As New OpenFileDialog()


        openFileDialog1.Filter = "*.jpg|*.jpg|*.bmp|*.bmp"
        openFileDialog1.Title = "Seleccione um ficheiro"

        openFileDialog1.InitialDirectory = Dranovik1.mPath1 + "\PImages"

        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            sPhoto.Text = openFileDialog1.FileName
        End If

    End Sub


End Class
