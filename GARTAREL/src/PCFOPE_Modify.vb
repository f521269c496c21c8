' Edits one operator record: the form reads the PCFOPE record at the record number held in the
' shared mPointer1, then seeks a matching PCFOPP record by operator code and keeps its record
' number in mPointer2. The previous and next buttons move mPointer1 one step in index order and
' reload the form. Saving writes the fields back under a record lock and commits. A photo taken
' from a TWAIN scanner or picked from disk goes first into the temporary mScanFile. It is copied
' to the operator's photo path only when the save-picture button is pressed.
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFOPE_Modify

    ''' <summary>
    ''' Record number of the PCFOPP record matched to the current operator, or 0 when the seek found
    ''' none; saving, clearing and saving a picture all skip the PCFOPP table when it is 0.
    ''' </summary>
    Dim mPointer2 As Double
    ''' <summary>
    ''' Photo path built in xLoadOpe from the image directory and the trimmed operator id; the
    ''' save-picture button copies onto it and the clear button deletes it.
    ''' </summary>
    Dim mImageFile As String
    ''' <summary>
    ''' Evaluated when the form object is constructed, so mPath1 must already hold its value by
    ''' then.
    ''' </summary>
    Dim mImageDirectory As String = mPath1 + "PIMAGES"
    Dim mOrigNotes As String
    ''' <summary>
    ''' Staging file: scanned or selected images are written here as JPEG at quality 90 and reach
    ''' mImageFile only through btnSavePic.
    ''' </summary>
    Dim mScanFile As String = mTempFolder + "Temp.jpg"
    ''' <summary>
    ''' Handle of the image most recently opened in Imaging1, shared by loading, scanning, selecting
    ''' and clearing so each can close it.
    ''' </summary>
    Dim nImageID As Double

    Private Sub PCFOPE_Modify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Licenses are set before xLoadOpe, because loading already calls Imaging1 and Viewer1 to
        ' show the operator's photo.
        Imaging1.SetLicenseNumber("GDPICTURE-LICENSE-KEY")
        Viewer1.SetLicenseNumber("GDPICTURE-LICENSE-KEY")
        xSetTooltips()
        xLoadOpe()
    End Sub
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposes the form without saving, so edits not yet saved are discarded.
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        xSaveOpe()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' Reopens the table in index order, goes to the current record and steps back one; at the
        ' beginning the table is closed and mPointer1 is left unchanged, so the same operator
        ' stays on screen.
        XUSE(fPCFOPE, "RW")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        sx_Go(mPointer1)
        sx_Skip(-1)
        If sx_Bof() = True Then
            sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The new position must be stored in mPointer1 before closing, since xLoadOpe reopens the
        ' table and goes to that record number.
        mPointer1 = sx_RecNo()
        sx_Close()
        xLoadOpe()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(fPCFOPE, "RW")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        sx_Go(mPointer1)
        ' Mirror of btnPrev: steps forward one record and stops with a message at end of file,
        ' leaving mPointer1 unchanged.
        sx_Skip(1)
        If sx_Eof() = True Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        mPointer1 = sx_RecNo()
        sx_Close()
        xLoadOpe()
    End Sub
    ''' <summary>
    ''' Fills every control from the PCFOPE record at mPointer1, then closes it, looks up the PCFOPP
    ''' record by operator code for the profile fields and photo, and finally sets the title from
    ''' the name.
    ''' </summary>
    Function xLoadOpe()

        XUSE(fPCFOPE, "RW")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        sx_Go(mPointer1)

        sOper.Text = sx_GetString("O_OPER")
        ' Captured while PCFOPE is still open so it can serve as the seek key in PCFOPP after that
        ' table is closed.
        Dim id As String = sx_GetString("O_OPER")

        ' xPass leaves its result in the shared w_password, so w_password is cleared before each
        ' call and read right after it; both password fields go through this same sequence.
        w_password = ""
        xPass(sx_GetString("O_PASS"))
        sPass.Text = w_password
        w_password = ""
        xPass(sx_GetString("O_PASS_AUT"))
        sPassEnc.Text = w_password

        sName.Text = sx_GetString("O_NAME")
        sOperId.Text = sx_GetString("O_OPER_ID")
        sInicio.Text = xx_GetDateString("O_INICIO")
        sDept.Text = sx_GetString("O_DEPT")
        sExt.Text = sx_GetString("O_EXT")
        ' Only "XX" after trimming checks the master box; blank or any other value unchecks it,
        ' and saving writes "XX" or two spaces.
        If Trim(sx_GetString("O_MASTER")) = "XX" Then
            sMaster.Checked = True
        Else : sMaster.Checked = False
        End If
        Dim mAuth01, mAuth02, mAuth03, mAuth04, mAuth05, mAuth07, mAuth09, mAuth15 As Object
        Dim mAuth20, mAuth21, mAuth23, mAuth27, mAuth28 As Object
        mAuth01 = sx_GetString("O_AUTH01")
        mAuth02 = sx_GetString("O_AUTH02")
        mAuth03 = sx_GetString("O_AUTH03")
        mAuth04 = sx_GetString("O_AUTH04")
        mAuth05 = sx_GetString("O_AUTH05")
        mAuth07 = sx_GetString("O_AUTH07")
        mAuth09 = sx_GetString("O_AUTH09")
        mAuth15 = sx_GetString("O_AUTH15")
        mAuth20 = sx_GetString("O_AUTH20")
        mAuth21 = sx_GetString("O_AUTH21")
        mAuth23 = sx_GetString("O_AUTH23")
        mAuth27 = sx_GetString("O_AUTH27")
        mAuth28 = sx_GetString("O_AUTH28")
        ' Each access level maps "RW" to option 0 and "RO" to option 1, and any other value,
        ' including blank, to option 2. Saving writes option 2 as "AD", so a blank field reads
        ' back as "AD" after the record is saved.
        If mAuth01 = "RW" Then
            sAuth1.CheckedIndex = 0
        ElseIf mAuth01 = "RO" Then
            sAuth1.CheckedIndex = 1
        Else : sAuth1.CheckedIndex = 2
        End If
        If mAuth02 = "RW" Then
            sAuth2.CheckedIndex = 0
        ElseIf mAuth02 = "RO" Then
            sAuth2.CheckedIndex = 1
        Else : sAuth2.CheckedIndex = 2
        End If
        If mAuth04 = "RW" Then
            sAuth4.CheckedIndex = 0
        ElseIf mAuth04 = "RO" Then
            sAuth4.CheckedIndex = 1
        Else : sAuth4.CheckedIndex = 2
        End If
        If mAuth05 = "RW" Then
            sAuth5.CheckedIndex = 0
        ElseIf mAuth05 = "RO" Then
            sAuth5.CheckedIndex = 1
        Else : sAuth5.CheckedIndex = 2
        End If
        If mAuth07 = "RW" Then
            sAuth7.CheckedIndex = 0
        ElseIf mAuth07 = "RO" Then
            sAuth7.CheckedIndex = 1
        Else : sAuth7.CheckedIndex = 2
        End If
        If mAuth15 = "RW" Then
            sAuth15.CheckedIndex = 0
        ElseIf mAuth15 = "RO" Then
            sAuth15.CheckedIndex = 1
        Else : sAuth15.CheckedIndex = 2
        End If
        If mAuth20 = "RW" Then
            sAuth20.CheckedIndex = 0
        ElseIf mAuth20 = "RO" Then
            sAuth20.CheckedIndex = 1
        Else : sAuth20.CheckedIndex = 2
        End If
        If mAuth21 = "RW" Then
            sAuth21.CheckedIndex = 0
        ElseIf mAuth21 = "RO" Then
            sAuth21.CheckedIndex = 1
        Else : sAuth21.CheckedIndex = 2
        End If
        If mAuth23 = "RW" Then
            sAuth23.CheckedIndex = 0
        ElseIf mAuth23 = "RO" Then
            sAuth23.CheckedIndex = 1
        Else : sAuth23.CheckedIndex = 2
        End If
        If mAuth27 = "RW" Then
            sAuth27.CheckedIndex = 0
        ElseIf mAuth27 = "RO" Then
            sAuth27.CheckedIndex = 1
        Else : sAuth27.CheckedIndex = 2
        End If
        If mAuth28 = "RW" Then
            sAuth28.CheckedIndex = 0
        ElseIf mAuth28 = "RO" Then
            sAuth28.CheckedIndex = 1
        Else : sAuth28.CheckedIndex = 2
        End If
        ' Flags are checked only for "S"; "N", blank or anything else leaves the box unchecked,
        ' and saving writes "S" or "N".
        sAuthOpe.Checked = IIf(sx_GetString("O_AUTH_OPE") = "S", True, False)
        sAuthCob.Checked = IIf(sx_GetString("O_AUTH_COB") = "S", True, False)
        sAuthPag.Checked = IIf(sx_GetString("O_AUTH_PAG") = "S", True, False)
        sAuthRen.Checked = IIf(sx_GetString("O_AUTH_REN") = "S", True, False)
        sAuthCre.Checked = IIf(sx_GetString("O_AUTH_CRE") = "S", True, False)
        sAuthCli.Checked = IIf(sx_GetString("O_AUTH_CLI") = "S", True, False)
        sAuthFor.Checked = IIf(sx_GetString("O_AUTH_FOR") = "S", True, False)
        sAuthPro.Checked = IIf(sx_GetString("O_AUTH_PRO") = "S", True, False)
        sAuthEnc.Checked = IIf(sx_GetString("O_AUTH_ENC") = "S", True, False)
        sAuthBob.Checked = IIf(sx_GetString("O_AUTH_BOB") = "S", True, False)
        sOperLim.Checked = IIf(sx_GetString("O_OPER_LIM") = "S", True, False)

        sPCF0O4.Checked = IIf(sx_GetString("O_PCF0O4") = "S", True, False)
        sWELNORIA1.Checked = IIf(sx_GetString("WELNORIA1") = "S", True, False)
        sWELNORIA2.Checked = IIf(sx_GetString("WELNORIA2") = "S", True, False)
        sWELNORIA4.Checked = IIf(sx_GetString("WELNORIA4") = "S", True, False)
        sWELNORIA7.Checked = IIf(sx_GetString("WELNORIA7") = "S", True, False)
        sPCF0M1.Checked = IIf(sx_GetString("O_PCF0M1") = "S", True, False)
        sPCF0M2.Checked = IIf(sx_GetString("O_PCF0M2") = "S", True, False)
        sPCF0M4.Checked = IIf(sx_GetString("O_PCF0M4") = "S", True, False)
        sPCF0M6.Checked = IIf(sx_GetString("O_PCF0M6") = "S", True, False)

        sx_Close()
        ' The second table is searched by operator code; on a miss mPointer2 becomes 0 and the
        ' profile controls keep whatever they held before.
        XUSE(fPCFOPP, "RW")
        sx_SetOrder(sx_TagArea("PCFOPP"))
        sx_Seek(id)
        If sx_Eof() = False Then
            mPointer2 = sx_RecNo()
            sSuppInv.Checked = IIf(sx_GetString("O_SUPP_INV") = "S", True, False)
            sPC.Text = sx_GetString("O_PC")
            ' The photo path comes from the operator id, not from the stored O_PHOTO: an id of "07
            ' " gives PIMAGES\OPE_07.jpg under mPath1. When that file does not exist the viewer is
            ' cleared.
            sPhoto.Text = mImageDirectory + "\OPE_" + Trim(sOperId.Text) + ".jpg"
            mImageFile = Trim(sPhoto.Text)
            If mImageFile <> "" Then
                If File.Exists(mImageFile) = True Then
                    nImageID = Imaging1.CreateImageFromFile(mImageFile)
                    ' The same zoom mode is applied after scanning and after selecting a file, so
                    ' all three paths show the image alike.
                    Viewer1.ZoomMode = CType(2, GdPicturePro4.ViewerZoomMode)
                    Dim mParam = Viewer1.DisplayFromFile(mImageFile)
                Else : Viewer1.Clear()
                End If
            Else : Viewer1.Clear()
            End If
            ' On a zero imaging status the form is refreshed and the image handle closed, leaving
            ' the picture in the viewer only.
            If Imaging1.GetStat = 0 Then
                RefreshForm()
                Imaging1.CloseImage(nImageID)
            End If
        Else : mPointer2 = 0
        End If
        sx_Close()
        lblFormTitle.Text = Trim(sName.Text)
    End Function

    ''' <summary>
    ''' On a zero status takes Imaging1's current native image, runs DrawPreview, then hands that
    ''' image to the viewer; otherwise shows the numeric status code in a message box.
    ''' </summary>
    Private Sub RefreshForm()

        If Imaging1.GetStat = 0 Then
            'Get the ImageID associated with the viewer
            Dim mParam, NativeImage As Object
            NativeImage = Imaging1.GetNativeImage()
            'Create the thumbnail and display it
            DrawPreview()
            mParam = Viewer1.SetNativeImage(NativeImage)
        Else
            'Display the error message
            MsgBox("error code: " + Trim(Str(Imaging1.GetStat())))
        End If

    End Sub

    ''' <summary>
    ''' Makes a 150 by 150 thumbnail, briefly makes it Imaging1's native image, closes it and
    ''' switches back to the saved native image, so the image held afterwards is not the thumbnail.
    ''' </summary>
    Private Sub DrawPreview()
        Dim ThumbnailImage, NativeImage As Object
        Dim mParam As Object

        'If an imagecontainer is load
        If NativeImage <> 0 Then
            Dim width, height As Integer

            width = 150
            height = 150

            'Make a new preview
            ThumbnailImage = Imaging1.MakeThumbnail(width, height)

            'Set the previewimage while maintain the original
            mParam = Imaging1.SetNativeImage(ThumbnailImage)
            mParam = Imaging1.CloseImage(ThumbnailImage)
            mParam = Imaging1.SetNativeImage(NativeImage)

        End If
    End Sub
    ''' <summary>
    ''' Writes every control back to the PCFOPE record at mPointer1, then the photo path and profile
    ''' fields to PCFOPP when mPointer2 is set, and confirms with a message.
    ''' </summary>
    Function xSaveOpe()

        XUSE(fPCFOPE, "RW")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        sx_Go(mPointer1)
        ' The record is locked before the first write; sx_Commit then sx_Close end each table's
        ' update in that order.
        sx_Rlock(sx_RecNo)

        sx_PutString("O_OPER", sOper.Text)
        w_password = ""
        ' Passwords are padded or cut to eight characters before xPass: "abc" becomes "abc" plus
        ' five spaces, and "abcdefghij" becomes "abcdefgh".
        xPass(Mid(sPass.Text + Space(8), 1, 8))
        sx_PutString("O_PASS", w_password)
        w_password = ""
        xPass(Mid(sPassEnc.Text + Space(8), 1, 8))
        sx_PutString("O_PASS_AUT", w_password)
        sx_PutString("O_NAME", sName.Text)
        sx_PutString("O_DEPT", sDept.Text)
        sx_PutString("O_EXT", sExt.Text)
        sx_PutString("O_MASTER", IIf(sMaster.Checked = True, "XX", Space(2)))
        ' Switch returns the text paired with the first true condition: index 0 gives "RW", 1
        ' gives "RO", 2 gives "AD"; with no option checked it returns Nothing.
        sx_PutString("O_AUTH01", Switch(sAuth1.CheckedIndex = 0, "RW", sAuth1.CheckedIndex = 1, "RO", sAuth1.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH02", Switch(sAuth2.CheckedIndex = 0, "RW", sAuth2.CheckedIndex = 1, "RO", sAuth2.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH04", Switch(sAuth4.CheckedIndex = 0, "RW", sAuth4.CheckedIndex = 1, "RO", sAuth4.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH05", Switch(sAuth5.CheckedIndex = 0, "RW", sAuth5.CheckedIndex = 1, "RO", sAuth5.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH07", Switch(sAuth7.CheckedIndex = 0, "RW", sAuth7.CheckedIndex = 1, "RO", sAuth7.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH15", Switch(sAuth15.CheckedIndex = 0, "RW", sAuth15.CheckedIndex = 1, "RO", sAuth15.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH20", Switch(sAuth20.CheckedIndex = 0, "RW", sAuth20.CheckedIndex = 1, "RO", sAuth20.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH21", Switch(sAuth21.CheckedIndex = 0, "RW", sAuth21.CheckedIndex = 1, "RO", sAuth21.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH23", Switch(sAuth23.CheckedIndex = 0, "RW", sAuth23.CheckedIndex = 1, "RO", sAuth23.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH27", Switch(sAuth27.CheckedIndex = 0, "RW", sAuth27.CheckedIndex = 1, "RO", sAuth27.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH28", Switch(sAuth28.CheckedIndex = 0, "RW", sAuth28.CheckedIndex = 1, "RO", sAuth28.CheckedIndex = 2, "AD"))

        sx_PutString("O_AUTH_OPE", IIf(sAuthOpe.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_COB", IIf(sAuthCob.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_PAG", IIf(sAuthPag.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_REN", IIf(sAuthRen.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_CRE", IIf(sAuthCre.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_CLI", IIf(sAuthCli.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_FOR", IIf(sAuthFor.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_PRO", IIf(sAuthPro.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_ENC", IIf(sAuthEnc.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_BOB", IIf(sAuthBob.Checked = True, "S", "N"))
        sx_PutString("O_OPER_LIM", IIf(sOperLim.Checked = True, "S", "N"))

        sx_PutString("O_PCF0O4", IIf(sPCF0O4.Checked = True, "S", "N"))
        sx_PutString("WELNORIA1", IIf(sWELNORIA1.Checked = True, "S", "N"))
        sx_PutString("WELNORIA2", IIf(sWELNORIA2.Checked = True, "S", "N"))
        sx_PutString("WELNORIA4", IIf(sWELNORIA4.Checked = True, "S", "N"))
        sx_PutString("WELNORIA7", IIf(sWELNORIA7.Checked = True, "S", "N"))
        sx_PutString("O_PCF0M1", IIf(sPCF0M1.Checked = True, "S", "N"))
        sx_PutString("O_PCF0M2", IIf(sPCF0M2.Checked = True, "S", "N"))
        sx_PutString("O_PCF0M4", IIf(sPCF0M4.Checked = True, "S", "N"))
        sx_PutString("O_PCF0M6", IIf(sPCF0M6.Checked = True, "S", "N"))
        sx_Commit()
        sx_Close()
        ' O_PHOTO takes the text in sPhoto, which may name a file that does not exist yet until
        ' the save-picture button copies the staged image there.
        If mPointer2 <> 0 Then
            XUSE(fPCFOPP, "RW")
            sx_SetOrder(sx_TagArea("PCFOPP"))
            sx_Go(mPointer2)
            sx_Rlock(sx_RecNo)
            sx_PutString("O_PHOTO", sPhoto.Text)
            sx_PutString("O_PC", sPC.Text)
            sx_PutString("O_SUPP_INV", IIf(sSuppInv.Checked = True, "S", "N"))
            sx_Commit()
            sx_Close()
        End If
        MsgBox("Perfíl de Operador actualizado!", MsgBoxStyle.Information)


    End Function

    ''' <summary>
    ''' Lets the user pick a TWAIN source; TWAIN states below 4 mean no source is open yet, so the
    ''' default one is opened before settings are applied.
    ''' </summary>
    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        Imaging1.TwainSelectSource()
        If (Imaging1.TwainGetState() < 4) Then
            Imaging1.TwainOpenDefaultSource()
        End If

        ' Acquisition at 300 dpi and 8 bits per sample, with the source's own dialog shown and its
        ' errors reported.
        Imaging1.TwainSetCurrentResolution(300)
        Imaging1.TwainSetCurrentPixelType(CType(2, GdPicturePro4.TwainPixelType))
        Imaging1.TwainSetCurrentBitDepth(8)
        Imaging1.TwainSetErrorMessage(True)
        Imaging1.TwainSetHideUI(False)

        'Acquire an image
        nImageID = Imaging1.CreateImageFromTwain(Me.Handle.ToInt32)

        ' A nonzero handle means an image was acquired; it is shown, written to the staging file
        ' and its handle closed.
        If nImageID <> 0 Then
            'Display the image in the viewer
            Viewer1.SetNativeImage(Imaging1.GetNativeImage())
            Viewer1.ImageClosed()

            'Save the image to disk
            Imaging1.SaveAsJpeg(mScanFile, 90)
            Imaging1.CloseImage(nImageID)
        End If
        Imaging1.TwainCloseSource()
        Me.Refresh()
        ' The photo path is reset to the operator's standard file name, but nothing is written
        ' there until btnSavePic runs.
        sPhoto.Text = mImageDirectory + "\OPE_" + Trim(sOperId.Text) + ".jpg"
        sPhoto.Refresh()
        Viewer1.ZoomMode = CType(2, GdPicturePro4.ViewerZoomMode)
    End Sub

    ''' <summary>
    ''' Shows the chosen JPEG in the viewer and writes a copy to the staging file; the operator's
    ''' photo file is not touched here.
    ''' </summary>
    Private Sub btnSelectPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectPic.Click
        Dim myfile As Object
        Dim IFile As IO.FileInfo
        Dim ImageOpenFileDialog0 As New OpenFileDialog
        ImageOpenFileDialog0.DefaultExt = "jpg"
        ImageOpenFileDialog0.Filter = "Imagem (*.jpg)|*.jpg"
        ImageOpenFileDialog0.CheckPathExists = True
        ImageOpenFileDialog0.CheckFileExists = True
        ImageOpenFileDialog0.Title = "Seleccione um ficheiro"
        If ImageOpenFileDialog0.ShowDialog() = DialogResult.OK Then
            myfile = ImageOpenFileDialog0.FileName
            IFile = New IO.FileInfo(myfile)
            'Display the image in the viewer
            Dim mParam = Viewer1.DisplayFromFile(myfile)
            'Load the image
            nImageID = Imaging1.CreateImageFromFile(myfile)
            'Send Imaging to Viewer
            mParam = Imaging1.SetNativeImage(Viewer1.GetNativeImage())
            ' Stored at quality 90 in mScanFile, the same staging file the scanner uses, so the
            ' last scan or selection wins.
            Imaging1.SaveAsJpeg(mScanFile, 90)
            mParam = Imaging1.CloseImage(nImageID)
            Viewer1.ZoomMode = CType(2, GdPicturePro4.ViewerZoomMode)
            Viewer1.Close2Image()
        End If

    End Sub

    ''' <summary>
    ''' Clears the photo box and viewer; with a PCFOPP record it also deletes the file at mImageFile
    ''' from the last load and writes the now empty sPhoto into O_PHOTO.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearPic.Click
        sPhoto.Text = ""
        sPhoto.Refresh()
        Viewer1.Clear()
        Imaging1.CloseImage(nImageID)
        If mPointer2 <> 0 Then
            File.Delete(mImageFile)
            XUSE(fPCFOPP, "RW")
            sx_SetOrder(sx_TagArea("PCFOPP"))
            sx_Go(mPointer2)
            sx_Rlock(sx_RecNo)
            sx_PutString("O_PHOTO", sPhoto.Text)
            sx_Commit()
            sx_Close()
        End If
    End Sub

    ''' <summary>
    ''' Only puts the chosen .jpg or .bmp path into sPhoto; no file is copied and no record written.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Dlg As New OpenFileDialog
        Dlg.Filter = "*.jpg|*.jpg|*.bmp|*.bmp"
        Dlg.Title = "Seleccione um ficheiro"
        Dlg.InitialDirectory = mPath1 + "\PImages"
        If Dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            sPhoto.Text = Dlg.FileName
        End If
    End Sub

    ''' <summary>
    ''' Publishes the staged image as the operator's photo and records its path in PCFOPP.
    ''' </summary>
    Private Sub btnSavePic_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePic.Click
        ' Stops silently unless a staged image exists, a target path was built at load and a
        ' PCFOPP record was found.
        If Not File.Exists(mScanFile) OrElse String.IsNullOrEmpty(mImageFile) OrElse mPointer2 = 0 Then Exit Sub
        ' Overwrites any existing photo for this operator.
        File.Copy(mScanFile, mImageFile, True)
        XUSE(fPCFOPP, "RW")
        sx_SetOrder(sx_TagArea("PCFOPP"))
        sx_Go(mPointer2)
        sx_Rlock(sx_RecNo)
        sx_PutString("O_PHOTO", sPhoto.Text)
        sx_Commit()
        sx_Close()
        MsgBox("Guardou a Imagem do Operador", MsgBoxStyle.Exclamation, mSystemName)

    End Sub
    ''' <summary>
    ''' Sets hover text for the scan, select-picture and clear-picture buttons.
    ''' </summary>
    Function xSetTooltips()
        Dim btn1ToolTip, btn2ToolTip, btn3ToolTip
        btn1ToolTip = "Selecciona a camera"
        btn2ToolTip = "Salva a foto no ecrã"
        btn3ToolTip = "Fecha a camera"
        ToolTip1.SetToolTip(btnConnect, btn1ToolTip)
        ToolTip1.SetToolTip(btnSelectPic, btn2ToolTip)
        ToolTip1.SetToolTip(btnClearPic, btn3ToolTip)
    End Function
End Class
