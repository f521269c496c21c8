' Lets the user step through product records and attach a photo to the current one. btnNext and
' btnPrev move one record from the remembered record number mPointerP2, in the index order picked
' by mSeqP, then reload the form. The salesperson and supplier drop-downs are filled from their
' tables the first time each is opened. A photo from a scanner, a file or the clipboard is first
' written as a JPEG to the working file mScanFile. btnSavePic then copies that file to the path in
' sPhoto and stores the path in the record's P_PHOTO field, so an image must be acquired before
' saving.
Imports System.IO
Imports Apollo.ApolloAPI
Imports PureComponents.EntrySet
Imports Infragistics.Win.UltraWinGrid
Imports Dundas
Imports GdPicturePro4

Partial Public Class PCFPRO_Ficha_Produto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Values 1 to 3 of mSeqP select the PCFPRO1 to PCFPRO3 tags, and any other value selects none.
    ''' Moving is relative to the record at mPointerP2. At end of file the table is closed before
    ''' returning and mPointerP2 is left alone, so the form keeps showing the same product.
    ''' </summary>
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        XUSE(fPCFPRO, "SHARE")
        Select Case mSeqP$
            Case 1 : sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select

        sx_Go(mPointerP2)
        sx_Skip(1)

        If sx_Eof Then
            sx_Close()
            MsgBox("Fim do Ficheiro", vbInformation)
            Exit Sub
        End If

        mProduct = sx_GetString("P_PRODUCT") : mProdName = sx_GetString("P_NAME")
        ' sPhoto is cleared so that the photo path of the previous product is not carried over to
        ' this one by btnSavePic.
        sPhoto.Text() = ""
        ' The new record number must be taken before sx_Close so that the next Next or Prev starts
        ' from this product.
        mPointerP2 = sx_RecNo()
        sx_Close()
        NicePanel1.HeaderText = "Produto " & Trim(mProduct) & " - " & Trim(mProdName)
        xLoadProductData()
        ' With opPro = "S" the form stays editable and the first field of the active tab gets
        ' focus; otherwise saving is turned off.
        If opPro = "S" Then
            xOpenEdit()
            Exit Sub
        Else
            xProtect()
            btnSave.Enabled() = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors btnNext_Click but skips back one record and stops at beginning of file.
    ''' </summary>
    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click
        XUSE(fPCFPRO, "SHARE")
        Select Case mSeqP$
            Case 1 : sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select

        sx_Go(mPointerP2)
        sx_Skip(-1)
        If sx_Bof Then
            sx_Close()
            MsgBox("Início do Ficheiro", vbInformation)
            Exit Sub
        End If

        mProduct = sx_GetString("P_PRODUCT") : mProdName = sx_GetString("P_NAME")
        sPhoto.Text() = ""
        mPointerP2 = sx_RecNo()
        sx_Close()
        NicePanel1.HeaderText = "Produto " & Trim(mProduct) & "-" & Trim(mProdName)
        xLoadProductData()
        If opPro = "S" Then
            xOpenEdit()
            Exit Sub
        Else
            xProtect()
            btnSave.Enabled() = False
        End If
    End Sub

    Private Function xProtect()
    End Function
    ''' <summary>
    ''' Gives focus to the first field of the active tab: sName for PFicha, sNotes for PNotas,
    ''' sNameEng for PDiv. Any other tab gets no focus change.
    ''' </summary>
    Private Function xOpenEdit()
        If UltraPage2.ActiveTab.Key = "PFicha" Then
            sName.Focus() : Exit Function
        End If
        If UltraPage2.ActiveTab.Key = "PNotas" Then
            sNotes.Focus() : Exit Function
        End If
        If UltraPage2.ActiveTab.Key = "PDiv" Then
            sNameEng.Focus() : Exit Function
        End If
    End Function

    Private Sub btnBob_Click(sender As Object, e As EventArgs) Handles btnBob.Click
        ' This form is disposed when the other form closes, so it does not return when that
        ' dialog closes (under Mono a ShowDialog that follows a modal form's Dispose returns at once).
        Dim ShowForm As New PCFPRO_Bobines : ShowForm.ShowDialog() : Dispose()

    End Sub

    Private Sub PCFPRO_Ficha_Produto_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape disposes the form at once; nothing here saves pending edits.
        If e.KeyCode = Keys.Escape Then Dispose()
    End Sub

    Private Sub btnTrans_Click(sender As Object, e As EventArgs) Handles btnTrans.Click
        ' Follows the same show-then-Dispose pattern as btnBob_Click.
        Dim ShowForm As New PCFPRO_Transacções : ShowForm.ShowDialog() : Dispose()
    End Sub

    Private Sub miOrcam_Click(sender As Object, e As EventArgs) Handles miOrcam.Click
        Dim ShowForm As New PCFPRO_Orçamentos : ShowForm.ShowDialog() : Dispose()
    End Sub

    ''' <summary>
    ''' The stock value is initial stock times initial average cost when the stock is positive, else
    ''' 0; for example 10 × 2.5 = 25. The current stock is initial plus in minus out, for example 10
    ''' + 5 − 3 = 12. Text that is not numeric makes the implicit conversions throw.
    ''' </summary>
    Private Sub sStkIni_Change(sender As Object, e As EventArgs) Handles sStkIni.Change
        If sStkIni.Text > 0 Then
            sStkVal.Text() = sStkIni.Text * sPMCInit.Text
        Else
            sStkVal.Text() = 0
        End If
        Dim mStkIni As Object = CDbl(sStkIni.Text), mQtdEnt As Object = CDbl(sStkIn.Text), mQtdSai As Object = CDbl(sStkOut.Text)
        sStkAct.Text = mStkIni + mQtdEnt - mQtdSai
        Dim mCustP As Object
        Round(sStkAct.Text * mCustP, 2)
    End Sub

    ''' <summary>
    ''' Does the same sums as sStkIni_Change, but here the positive test is on the cost rather than
    ''' the stock.
    ''' </summary>
    Private Sub sPMCInit_Change(sender As Object, e As EventArgs) Handles sPMCInit.Change
        If CDbl(sPMCInit.Text) > 0 Then
            sStkVal.Text() = sStkIni.Text * sPMCInit.Text
        Else
            sStkVal.Text() = 0
        End If
        Dim mStkIni As Object = CDbl(sStkIni.Text), mQtdEnt As Object = CDbl(sStkIn.Text), mQtdSai As Object = CDbl(sStkOut.Text)
        sStkAct.Text = mStkIni + mQtdEnt - mQtdSai
        Dim mCustP As Object
        Round(sStkAct.Text * mCustP, 2)
    End Sub

    ''' <summary>
    ''' Set after the first fill so later drop-downs reuse the rows already added instead of adding
    ''' them again.
    ''' </summary>
    Private mVendLoaded As Boolean

    Private Sub sVend_DropDown(sender As Object, e As EventArgs) Handles sVend.DropDown
        If mVendLoaded Then Exit Sub
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        Dim nCount = sx_RecCount
        ' MaxVisible equals the record count, so the whole salesperson list shows without
        ' scrolling.
        sVend.MaxVisible = nCount : sx_GoTop()
        Dim nRec = 0
        While Not sx_Eof
            sVend.AddRow()
            ' Row nRec matches the row just added by AddRow, because rows are added and filled in
            ' step.
            sVend.ItemText(nRec, 0) = sx_GetString("A_CODE")
            sVend.ItemText(nRec, 1) = sx_GetString("A_NAME")
            nRec = nRec + 1
            sx_Skip(1)
        End While
        sx_Close()
        mVendLoaded = True
    End Sub

    Private mFornLoaded As Boolean

    Private Sub sForn_DropDown(sender As Object, e As EventArgs) Handles sForn.DropDown
        If mFornLoaded Then Exit Sub
        XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1")) : sx_SetTurboRead(1)
        sForn.AllHeaderCaptions = "Cod;Fornecedor"
        Dim nCount = sx_RecCount
        ' nAux is records per gauge step, which makes the maximum nCount / nAux = 20. For example,
        ' 400 suppliers give nAux = 20, and the pointer moves once every 20 rows, reaching 20 at
        ' the end.
        Dim nAux = nCount / 20
        Gauge2.Visible() = True
        Gauge2.LinearGauges("Default").Scales("Default").Minimum = 0
        Gauge2.LinearGauges("Default").Scales("Default").Maximum = nCount / nAux
        ' The supplier list shows at most 10 rows at once.
        If nCount > 10 Then
            sForn.MaxVisible = 10
        Else
            sForn.MaxVisible = nCount
        End If
        Dim nRec = 0
        Dim nRecT As Integer
        sx_GoTop()
        While Not sx_Eof
            sForn.AddRow()
            sForn.ItemText(nRec, 0) = sx_GetString("F_SUPPLIER")
            sForn.ItemText(nRec, 1) = sx_GetString("F_NAME")
            nRec = nRec + 1
            If nRec Mod nAux = 0 Then
                nRecT = nRec / nAux
                Gauge2.LinearGauges("Default").Pointers("Default").Value = nRecT
                Gauge2.Refresh()
            End If
            sx_Skip(1)
        End While
        sx_Close()
        mFornLoaded = True
        Gauge2.Visible() = False

    End Sub

    Private Sub btnConnect_Click(sender As Object, e As EventArgs) Handles btnConnect.Click
        mResult = Imaging1.TwainSelectSource()
        If mResult Then
            ' A default source is opened only while the TWAIN state is below SOURCE_OPEN;
            ' otherwise the user is told and the scan is abandoned.
            If Imaging1.TwainGetState < TwainStatus.TWAIN_SOURCE_OPEN Then
                ' We need to open a scanner
                Imaging1.TwainOpenDefaultSource()
            Else
                MsgBox("Não consegue abrir o scanner ou camera", vbCritical)
                Exit Sub
            End If
            ' The scan is taken at 300 dpi in RGB at 8 bits, and the scanner's own dialog is
            ' shown.
            Imaging1.TwainSetCurrentResolution(300)
            Imaging1.TwainSetCurrentPixelType(TwainPixelType.TWPT_RGB)
            Imaging1.TwainSetCurrentBitDepth(8)
            Imaging1.TwainSetErrorMessage(True)
            Imaging1.TwainSetHideUI(False)
            nImageID = Imaging1.CreateImageFromTwain(Me.Handle.ToInt32)
            If nImageID <> 0 Then
                Viewer1.ZoomMode = ViewerZoomMode.ZoomModeFitToControl
                Viewer1.SetNativeImage(Imaging1.GetNativeImage())
                Viewer1.ImageClosed()
                ' The scan goes to the working file mScanFile at JPEG quality 90; it reaches the
                ' product only when btnSavePic_Click copies it.
                Imaging1.SaveAsJpeg(mScanFile, 90)
                Imaging1.CloseImage(nImageID)
            End If
            Imaging1.TwainCloseSource()
            RefreshForm()
            ' The target path is built from the trimmed product code, for example product "A12 "
            ' gives <mImageDirectory>\PRO_A12.jpg.
            sPhoto.Text() = mImageDirectory & "\PRO_" & Trim(mProduct) & ".jpg"
            sPhoto.Refresh()
        End If
    End Sub

    Private Sub InitScanConfig()
        ' If this runs before btnConnect_Click, its HideUI setting is overridden there by
        ' TwainSetHideUI(False).
        Imaging1.TwainSetHideUI(True)
        Imaging1.TwainSetIndicators(True)
        Imaging1.TwainSetAutoBrightness(True)
        Imaging1.TwainSetCurrentContrast(0)
    End Sub

    Private Sub btnSavePic_Click(sender As Object, e As EventArgs) Handles btnSavePic.Click
        mImageFile = Trim(sPhoto.Text())
        ' Overwrites any existing file at the target. This throws if mScanFile was never written
        ' or if sPhoto is empty.
        File.Copy(mScanFile, mImageFile, True)
        XUSE(fPCFPRO, "RW")
        sx_Go(mPointerP2)
        ' The record is locked, written, committed and only then unlocked, so the new P_PHOTO is
        ' stored before the lock is released.
        sx_Rlock(sx_RecNo)
        sx_PutString("P_PHOTO", mImageFile)
        sx_Commit()
        sx_Unlock(sx_RecNo)
        sx_Close()
        MsgBox("Guardou a Imagem do Produto", vbExclamation, mSystemName)
    End Sub

    Private Sub btnGetImage_Click(sender As Object, e As EventArgs) Handles btnGetImage.Click
        Dim mFile As Object
        Dim mDialog As OpenFileDialog
        mDialog = New OpenFileDialog

        mDialog.DefaultExt = "jpg"
        ' Only existing .jpg files can be picked.
        mDialog.Filter = "Imagem (*.jpg)|*.jpg"
        mDialog.CheckPathExists = True
        mDialog.CheckFileExists = True
        mDialog.Title = "Seleccione um ficheiro"
        If mDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            mFile = mDialog.FileName
            Dim mInfo As FileInfo = New FileInfo(mFile)

            Viewer1.DisplayFromFile(mFile)

            nImageID = Imaging1.CreateImageFromFile(mFile)
            ' Imaging1 takes the image the viewer holds, so the file written is a fresh quality-90
            ' copy of what Viewer1 shows, not the chosen file itself.
            Imaging1.SetNativeImage(Viewer1.GetNativeImage())
            Imaging1.SaveAsJpeg(mScanFile, 90)
            Imaging1.CloseImage(nImageID)
            Viewer1.ZoomMode = ViewerZoomMode.ZoomModeFitToControl
            Viewer1.Close2Image()
            sPhoto.Text() = mImageDirectory & "\PRO_" & Trim(mProduct) & ".jpg"

        End If
    End Sub

    Private Sub btnDeletePic_Click(sender As Object, e As EventArgs) Handles btnDeletePic.Click
        ' The viewer and the open image are cleared before the stored photo is removed from the
        ' record.
        Viewer1.Clear()

        Imaging1.CloseImage(nImageID)

        XUSE(fPCFPRO, "RW")
        sx_Go(mPointerP2)
        sx_Rlock(sx_RecNo)
        ' The file removed is the one recorded in P_PHOTO for this product, if any.
        Dim mPhotoFile As String = Trim(sx_GetString("P_PHOTO"))
        If mPhotoFile <> "" Then File.Delete(mPhotoFile)
        ' P_PHOTO is blanked whether or not a file was found, under the same lock, commit and
        ' unlock order as btnSavePic_Click.
        sx_PutString("P_PHOTO", "")
        sx_Commit()
        sx_Unlock(sx_RecNo)
        sx_Close()
    End Sub

    Private Sub btnClipBoard_Click(sender As Object, e As EventArgs) Handles btnClipBoard.Click
        ' The clipboard image is saved to mScanFile like a picked file. sPhoto is not set here, so
        ' btnSavePic_Click uses whatever path sPhoto already holds.
        Viewer1.DisplayFromClipboardData()
        Dim mFile As Object
        nImageID = Imaging1.CreateImageFromFile(mFile)
        Imaging1.SetNativeImage(Viewer1.GetNativeImage())
        Imaging1.SaveAsJpeg(mScanFile, 90)
        Imaging1.CloseImage(nImageID)
        Viewer1.ZoomMode = ViewerZoomMode.ZoomModeFitToControl
        Viewer1.Close2Image()

    End Sub

End Class
