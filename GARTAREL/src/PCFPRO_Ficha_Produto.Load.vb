' Shows and edits one product record, the one at mPointerP2 in the fPCFPRO table, on a product
' sheet form. On load the form reads the product code and name for its header and fills the unit
' list. It then calls xLoadProductData, protects the fields, and turns on editing only when
' Dranovik1.opPro is "S". Last, it sets the number format of each numeric editor. xLoadProductData
' opens the table shared, copies the fields into the controls and works out the stock figures. It
' also shows the photo through Imaging1 and Viewer1 with RefreshForm and DrawPreview, closes the
' table and loads the notes. btnSave_Click opens the table for writing, locks the record, writes
' the controls back, commits, unlocks and closes, then saves the notes only if they changed.
Imports System.Text
Imports System.ComponentModel
Imports System.IO
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.Compatibility
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Apollo.ApolloAPI
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Infragistics.Win.UltraWinSchedule
Imports FarPoint.Win.Spread
Imports C1.Win.C1Excel
Imports Word = Microsoft.Office.Interop.Word

Partial Public Class PCFPRO_Ficha_Produto
    Inherits System.Windows.Forms.Form

#Region "Form Code"

    Private Sub PCFPRO_Ficha_Produto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both imaging components get their license number before xLoadProductData uses them to
        ' load and show the product photo.
        Imaging1.SetLicenseNumber("YOUR-IMAGING-LICENSE-KEY")
        Viewer1.SetLicenseNumber("YOUR-IMAGING-LICENSE-KEY")

        ' The table is opened and positioned here only to read the code and name for the header;
        ' xLoadProductData opens and positions it again on its own.
        XUSE(fPCFPRO, "SHARE")
        sx_Go(mPointerP2)
        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")
        sx_Close()

        NicePanel1.HeaderText = "Produto " & Trim(mProduct) & " - " & Trim(mProdName)

        Dim i As Integer
        Dim mUnits(4) As String

        ' Each unit code is three characters, with "Km " and "Kg " keeping a trailing space.
        mUnits(0) = "Mts"
        mUnits(1) = "Km "
        mUnits(2) = "Kg "
        mUnits(3) = "Hrs"

        ' A row is added before its text is set, so ItemText(i, 0) writes to the row just created
        ' and row i holds mUnits(i).
        For i = 0 To 3
            sUn.AddRow()
            sUn.ItemText(i, 0) = mUnits(i)
        Next

        ' The fields are filled first and protected after, so the loaded values are already in
        ' place when editing is locked.
        xLoadProductData()

        xProtect()

        Gauge2.Visible = False

        ' Only "S" opens editing. Any other value keeps the fields protected and disables Save, so
        ' btnSave_Click cannot be reached from the button.
        If Dranovik1.opPro = "S" Then
            xOpenEdit()
        Else
            xProtect()
            btnSave.Enabled = False
        End If

        ' store image directory
        If Not Directory.Exists(mPath1 & "PIMAGES") Then
            ' The folder name is appended straight to mPath1, so mPath1 must end with a path
            ' separator for PIMAGES to be a subfolder of it.
            Directory.CreateDirectory(mPath1 & "PIMAGES")
        End If
        mImageDirectory = mPath1 & "PIMAGES"

        If mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

        ' Each numeric editor stops following the regional settings and takes mDecSym, mDecSep and
        ' mDec. The grouping symbol is set to "~" first and then to mDecSep, so mDecSep is the
        ' value left in place.
        sPMCInit.NumberDetectRegionalOptions = False
        sPMCInit.NumberDigitGroupingSymbol = ("~")

        sPMCInit.NumberDecimalSymbol = mDecSym
        sPMCInit.NumberDigitGroupingSymbol = mDecSep
        sPMCInit.NumberOfDecimalDigits = mDec

        sEPmc.NumberDetectRegionalOptions = False
        sEPmc.NumberDigitGroupingSymbol = ("~")

        sEPmc.NumberDecimalSymbol = mDecSym
        sEPmc.NumberDigitGroupingSymbol = mDecSep
        sEPmc.NumberOfDecimalDigits = mDec

        sCusto.NumberDetectRegionalOptions = False
        sCusto.NumberDigitGroupingSymbol = ("~")

        sCusto.NumberDecimalSymbol = mDecSym
        sCusto.NumberDigitGroupingSymbol = mDecSep
        sCusto.NumberOfDecimalDigits = mDec

        sWeight.NumberDetectRegionalOptions = False
        sWeight.NumberDigitGroupingSymbol = ("~")

        sWeight.NumberDecimalSymbol = mDecSym
        sWeight.NumberDigitGroupingSymbol = mDecSep
        ' Both weight editors use five decimal digits, not mDec.
        sWeight.NumberOfDecimalDigits = 5

        sWeight2.NumberDetectRegionalOptions = False
        sWeight2.NumberDigitGroupingSymbol = ("~")

        sWeight2.NumberDecimalSymbol = mDecSym
        sWeight2.NumberDigitGroupingSymbol = mDecSep
        sWeight2.NumberOfDecimalDigits = 5

        sUltCompraPrc.NumberDetectRegionalOptions = False
        sUltCompraPrc.NumberDigitGroupingSymbol = ("~")

        sUltCompraPrc.NumberDecimalSymbol = mDecSym
        sUltCompraPrc.NumberDigitGroupingSymbol = mDecSep
        sUltCompraPrc.NumberOfDecimalDigits = mDec

        sUltVendaPrc.NumberDetectRegionalOptions = False
        sUltVendaPrc.NumberDigitGroupingSymbol = ("~")

        sUltVendaPrc.NumberDecimalSymbol = mDecSym
        sUltVendaPrc.NumberDigitGroupingSymbol = mDecSep
        sUltVendaPrc.NumberOfDecimalDigits = mDec

        sVen1E.NumberDetectRegionalOptions = False
        sVen1E.NumberDigitGroupingSymbol = ("~")

        sVen1E.NumberDecimalSymbol = mDecSym
        sVen1E.NumberDigitGroupingSymbol = mDecSep
        sVen1E.NumberOfDecimalDigits = mDec

        sVen2E.NumberDetectRegionalOptions = False
        sVen2E.NumberDigitGroupingSymbol = ("~")

        sVen2E.NumberDecimalSymbol = mDecSym
        sVen2E.NumberDigitGroupingSymbol = mDecSep
        sVen2E.NumberOfDecimalDigits = mDec

        sVen3E.NumberDetectRegionalOptions = False
        sVen3E.NumberDigitGroupingSymbol = ("~")

        sVen3E.NumberDecimalSymbol = mDecSym
        sVen3E.NumberDigitGroupingSymbol = mDecSep
        sVen3E.NumberOfDecimalDigits = mDec

        sVen4E.NumberDetectRegionalOptions = False
        sVen4E.NumberDigitGroupingSymbol = ("~")

        sVen4E.NumberDecimalSymbol = mDecSym
        sVen4E.NumberDigitGroupingSymbol = mDecSep
        sVen4E.NumberOfDecimalDigits = mDec

        sVen5E.NumberDetectRegionalOptions = False
        sVen5E.NumberDigitGroupingSymbol = ("~")

        sVen5E.NumberDecimalSymbol = mDecSym
        sVen5E.NumberDigitGroupingSymbol = mDecSep
        sVen5E.NumberOfDecimalDigits = mDec

        sVen6E.NumberDetectRegionalOptions = False
        sVen6E.NumberDigitGroupingSymbol = ("~")

        sVen6E.NumberDecimalSymbol = mDecSym
        sVen6E.NumberDigitGroupingSymbol = mDecSep
        sVen6E.NumberOfDecimalDigits = mDec

        sPrcMin.NumberDetectRegionalOptions = False
        sPrcMin.NumberDigitGroupingSymbol = ("~")

        sPrcMin.NumberDecimalSymbol = mDecSym
        sPrcMin.NumberDigitGroupingSymbol = mDecSep
        sPrcMin.NumberOfDecimalDigits = mDec

    End Sub


    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click

        ' The form is disposed without writing anything, so unsaved edits are dropped.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Reads every shown field of the record at mPointerP2 while the table is open, then closes it
    ''' and loads the notes. No value is assigned to the function result.
    ''' </summary>
    Public Function xLoadProductData() As Object

        Dim mRes
        Dim mSum4 As Object
        Dim mSum5 As Object
        Dim mSum6 As Object
        Dim mSum7 As Object

        XUSE(fPCFPRO, "SHARE")
        sx_Go(mPointerP2)
        mProduct = sx_GetString("P_PRODUCT")
        Dim vPrecoCusto1 As Object
        ' P_EPMC is used twice: once as the shown unit cost and once as the multiplier for the
        ' current stock value.
        Dim vPrecoCusto2 As Object = sx_GetDouble("P_EPMC")

        sProduct.Text = sx_GetString("P_PRODUCT")
        sName.Text = sx_GetString("P_NAME")
        mProdName = Trim(sx_GetString("P_NAME"))
        sRef.Text = sx_GetString("P_REF")
        sBarras.Text = sx_GetString("P_BARRAS")
        sRefGen.Text = sx_GetString("P_REF_GEN")
        sLastClo.Text = xx_GetDateString("P_LAST_CLO")
        sStkIni.Text = sx_GetDouble("P_STK_INI")

        ' The stored stock value is divided by mEscEcu and rounded to two decimals; btnSave_Click
        ' multiplies it back. For example, 2000 with mEscEcu = 200 shows as 10.00.
        vPrecoCusto1 = Round(sx_GetDouble("P_STK_VAL") / mEscEcu, 2)
        sStkVal.Text = vPrecoCusto1

        sPMCInit.Text = 0
        ' The initial average cost is the shown stock value divided by the initial stock, and only
        ' when that stock is positive. Otherwise it is 0, which avoids dividing by zero. For
        ' example, 10.00 / 4 = 2.5.
        If sStkIni.Text > 0 Then
            sPMCInit.Text = vPrecoCusto1 / CDbl(sStkIni.Text)
        Else
            sPMCInit.Text = 0
        End If


        sStkIn.Text = sx_GetDouble("P_STK_IN")
        sStkOut.Text = sx_GetDouble("P_STK_OUT")

        ' Current stock is initial plus in minus out, for example 10 + 5 − 3 = 12. mSum4 is shown
        ' twice and used again for the virtual stock.
        mSum4 = (CDbl(sStkIni.Text) + CDbl(sStkIn.Text)) - CDbl(sStkOut.Text)

        sStkAct.Text = mSum4
        sStkAct2.Text = mSum4
        sEPmc.Text = vPrecoCusto2

        sPmcDt.Text = xx_GetDateString("P_PMC_DT")
        ' Current stock value is the current stock times P_EPMC, rounded to two decimals. For
        ' example, 12 × 2.5 = 30.00.
        sStkValAct.Text = Round(((mSum4) * (vPrecoCusto2)), 2)

        sVMin.Text = sx_GetDouble("P_VMIN")
        sStkMin.Text = sx_GetDouble("P_STK_MIN")
        sOrder.Text = sx_GetDouble("P_ORDER")

        ' Only "S" selects index 1. On save, index 1 writes "S", and indexes 0 and 2 write a
        ' blank.
        If sx_GetString("P_CABO") = "S" Then
            sType.CheckedIndex = 1
        Else
            sType.CheckedIndex = 0
        End If

        ' sMO is checked when the stored flag is "N", and saving a checked box writes "N" back.
        If sx_GetString("P_MO") = "N" Then
            sMO.Checked = True
        Else
            sMO.Checked = False
        End If

        ' Only "X" checks sStatus. Because save writes "X" or "A", any other stored code becomes
        ' "A" once the record is saved.
        mStatus = sx_GetString("P_STATUS")
        If mStatus = "X" Then
            sStatus.Checked = True
        Else
            sStatus.Checked = False
        End If

        mRes = sx_GetString("P_MATSER")
        ' "P" maps to index 0 and "S" to index 1. Any other code maps to index 2, which saving
        ' writes back as "O".
        If mRes = "P" Then
            sMatSer.CheckedIndex = 0
        ElseIf mRes = "S" Then
            sMatSer.CheckedIndex = 1
        Else
            sMatSer.CheckedIndex = 2
        End If

        sVend.EditText = sx_GetString("P_VEND")
        sForn.EditText = sx_GetString("P_HABITUAL")
        sUn.EditText = sx_GetString("P_UN")

        sVen1E.Text = sx_GetDouble("P_VEN1E")
        sVen2E.Text = sx_GetDouble("P_VEN2E")
        sVen3E.Text = sx_GetDouble("P_VEN3E")
        sVen4E.Text = sx_GetDouble("P_VEN4E")
        sVen5E.Text = sx_GetDouble("P_VEN5E")
        sVen6E.Text = sx_GetDouble("P_VEN6E")

        If sx_GetString("P_KM") = "K" Then
            sKm.Checked = True
        Else
            sKm.Checked = False
        End If

        sEncCli.Text = sx_GetDouble("P_ENC_CLI")
        sEncFor.Text = sx_GetDouble("P_ENC_FOR")

        sNameEng.Text = sx_GetString("P_NAME_ENG")
        sAdded.Text = xx_GetDateString("P_ADDED")
        sWeight.Text = sx_GetDouble("P_WEIGHT")
        sWeight2.Text = sx_GetDouble("P_WEIGHT2")
        sIVA.Text = sx_GetDouble("P_IVA")
        ' "-" checks the box; save writes "-" when checked and "+" otherwise.
        If sx_GetString("P_IVA_TP") = "-" Then
            sIvaTp.Checked = True
        Else
            sIvaTp.Checked = False
        End If
        sUltCompraDt.Text = xx_GetDateString("P_LAST_BUY")
        sUltCompraPrc.Text = sx_GetDouble("P_LAST_PRC")
        sUltVendaDt.Text = xx_GetDateString("P_LAST_DT")
        sUltVendaPrc.Text = sx_GetDouble("P_LAST_VEN")
        sCusto.Text = sx_GetDouble("P_CUSTO")
        sPontos.Text = sx_GetDouble("P_PONTOS")
        sDesctCd.Text = sx_GetString("P_DESCT_CD")
        sWarn.Text = sx_GetString("P_WARN")
        sName2.Text = sx_GetString("P_NAME2")
        sName3.Text = sx_GetString("P_NAME3")
        sName4.Text = sx_GetString("P_NAME4")
        sGrupo.Text = sx_GetString("P_GRUPO")
        sSpec.Text = Trim(sx_GetString("P_SPEC"))
        sPhoto.Text = sx_GetString("P_PHOTO")

        Dim sResult As Object
        ' sResult starts as the raw photo path and is later reused for the result of
        ' DisplayFromFile.
        sResult = sPhoto.Text

        ' Every one of these characters is removed from anywhere in the path before the file is
        ' looked for.
        Dim invalidChars As Char() = "*""<>?".ToCharArray()
        Dim buffer As New StringBuilder()
        ' Test that every character in the string is an accepted char.
        For Each c As Char In sResult
            ' If c is not in the list of invalid chars,
            ' Array.IndexOf returns a -1 value.
            If Array.IndexOf(Of Char)(invalidChars, c) = -1 Then
                ' Accepted char. Rebuild the string.
                buffer.Append(c)
            End If

        Next
        ' The cleaned path goes back into sPhoto, so a later save stores the path without the
        ' removed characters.
        sPhoto.Text = buffer.ToString

        mImageFile = Trim(sPhoto.Text)
        ' The photo is shown only when the path is not empty and the file exists; in every other
        ' case the viewer is cleared.
        If mImageFile <> "" Then
            If File.Exists(mImageFile) Then
                ' The image ID is kept in nImageID so the same image can be closed after it is
                ' shown.
                nImageID = Imaging1.CreateImageFromFile(mImageFile)
                Viewer1.ZoomMode = GdPicturePro4.ViewerZoomMode.ZoomModePage
                sResult = Viewer1.DisplayFromFile(nImageID)
                Call RefreshForm()
            Else
                Viewer1.Clear()
            End If
        Else
            Viewer1.Clear()
        End If

        ' When the file exists and the imaging status is still OK, the form is refreshed a second
        ' time and then the loaded image is closed.
        If File.Exists(mImageFile) = True Then
            If Imaging1.GetStat() = GdPicturePro4.ImagingStatus.Ok Then
                Call RefreshForm()
                Imaging1.CloseImage(nImageID)
            End If
        End If

        ' The table is closed before the notes are read, since xGetNotes fetches them separately
        ' by type "P" and product code.
        sx_Close()

        xGetNotes("P", mProduct)
        sNotes.Text = mNotesText
        ' mOrigNotes keeps the trimmed text as loaded; btnSave_Click compares against it to decide
        ' whether to save the notes.
        mOrigNotes = Trim(mNotesText)

        mSum6 = CDbl(sEncFor.Text)
        mSum7 = CDbl(sEncCli.Text)
        ' Virtual stock is current stock plus supplier orders minus customer orders. For example,
        ' 12 + 6 − 4 = 14.
        mSum5 = (mSum4 + mSum6) - mSum7
        sStkVirtual.Text = mSum5

        NicePanel0.HeaderText = Trim(mProduct) & " " & Trim(mProdName)

    End Function

#End Region

#Region "Image Code"
    ''' <summary>
    ''' With an OK status, the native image handle is taken, a preview is drawn, and the same handle
    ''' is passed to Viewer1. Otherwise the numeric status code is shown in a message box.
    ''' </summary>
    Private Sub RefreshForm()
        If (Imaging1.GetStat() = GdPicturePro4.ImagingStatus.Ok) Then
            nNativeImageHandle = Imaging1.GetNativeImage()
            Call DrawPreview()
            Call Viewer1.SetNativeImage(nNativeImageHandle)
        Else
            MsgBox("error code: " + Trim(Str(Imaging1.GetStat())))
        End If
    End Sub

    ''' <summary>
    ''' Runs only with a non-zero handle. It makes a 150×150 thumbnail, sets it and closes it, then
    ''' restores nNativeImageHandle so Imaging1 points at the full image again.
    ''' </summary>
    Private Sub DrawPreview()
        If (nNativeImageHandle <> 0) Then
            Dim nThumb
            nThumb = Imaging1.MakeThumbnail(150, 150)
            Imaging1.SetNativeImage(nThumb)
            Imaging1.CloseImage(nThumb)
            Call Imaging1.SetNativeImage(nNativeImageHandle)
        End If
    End Sub
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

        MsgBox("Impressão da Ficha de Produto ainda não está implementado", MsgBoxStyle.Exclamation)

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        Dim mRes

        ' Only Yes saves. Any other answer skips the
        ' save but still protects the fields.
        mRes = MsgBox("Tem a certeza que quer guardas as alterações?", MsgBoxStyle.YesNo)
        ' Only Yes saves. Any other answer skips the save but still protects the fields.
        If mRes = MsgBoxResult.Yes Then        'yes

            ' The table is reopened for writing and the current record is locked before any field
            ' is written. The order is commit, then unlock, then close.
            XUSE(fPCFPRO, "RW")
            sx_Go(mPointerP2)
            sx_Rlock(sx_RecNo())

            sx_PutString("P_NAME", sName.Text)
            sx_PutString("P_NAME_ENG", sNameEng.Text)
            sx_PutString("P_NAME2", sName2.Text)
            sx_PutString("P_NAME3", sName3.Text)
            sx_PutString("P_NAME4", sName4.Text)
            sx_PutString("P_REF_GEN", sRefGen.Text)
            sx_PutString("P_BARRAS", sBarras.Text)
            sx_PutString("P_DESCT_CD", sDesctCd.Text)

            ' Indexes 0 and 2 both store a blank, so only index 1 can be told apart on the next
            ' load.
            If sType.CheckedIndex = 0 Then
                sx_PutString("P_CABO", Space(1))
            ElseIf sType.CheckedIndex = 1 Then
                sx_PutString("P_CABO", "S")
            ElseIf sType.CheckedIndex = 2 Then
                sx_PutString("P_CABO", Space(1))
            End If

            If sMO.Checked = True Then
                sx_PutString("P_MO", "N")
            Else
                sx_PutString("P_MO", Space(1))
            End If

            sx_PutString("P_UN", sUn.EditText)

            If sKm.Checked = True Then
                sx_PutString("P_KM", "K")
            Else
                sx_PutString("P_KM", Space(1))
            End If

            sx_PutDouble("P_STK_INI", sStkIni.Text)
            ' This undoes the load scaling. A shown value of 10.00 with mEscEcu = 200 is stored as
            ' 2000.
            sx_PutDouble("P_STK_VAL", (sStkVal.Text * mEscEcu))

            sx_PutDouble("P_VMIN", sVMin.Text)
            sx_PutDouble("P_ORDER", sOrder.Text)
            sx_PutDouble("P_STK_MIN", sStkMin.Text)
            sx_PutDouble("P_VEN1E", sVen1E.Text)
            sx_PutDouble("P_VEN2E", sVen2E.Text)
            sx_PutDouble("P_VEN3E", sVen3E.Text)
            sx_PutDouble("P_VEN4E", sVen4E.Text)
            sx_PutDouble("P_VEN5E", sVen5E.Text)
            sx_PutDouble("P_VEN6E", sVen6E.Text)

            sx_PutDouble("P_IVA", sIVA.Text)

            If sIvaTp.Checked = True Then
                sx_PutString("P_IVA_TP", "-")
            Else
                sx_PutString("P_IVA_TP", "+")
            End If

            sx_PutDouble("P_WEIGHT", sWeight.Text)
            sx_PutDouble("P_WEIGHT2", sWeight2.Text)

            sx_PutString("P_REF", sRef.Text)

            sx_PutString("P_VEND", sVend.EditText)
            sx_PutString("P_HABITUAL", sForn.EditText)

            If sStatus.Checked = True Then
                sx_PutString("P_STATUS", "X")
            Else
                sx_PutString("P_STATUS", "A")
            End If

            If sMatSer.CheckedIndex = 0 Then
                sx_PutString("P_MATSER", "P")
            ElseIf sMatSer.CheckedIndex = 1 Then
                sx_PutString("P_MATSER", "S")
            ElseIf sMatSer.CheckedIndex = 2 Then
                sx_PutString("P_MATSER", "O")
            End If

            sx_PutString("P_WARN", sWarn.Text)
            sx_PutDateString("P_ADDED", sAdded.Text)

            sx_PutDouble("P_PONTOS", sPontos.Text)
            sx_PutDouble("P_CUSTO", sCusto.Text)

            sx_PutString("P_GRUPO", sGrupo.Text)
            sx_PutString("P_SPEC", sSpec.Text)

            mImageFile = Trim(sPhoto.Text)
            If mImageFile <> "" Then
                ' A missing photo file only raises a warning; the path is saved anyway.
                If File.Exists(mImageFile) = False Then
                    mRes = MsgBox("Ficheiro Imagem " & mImageFile & " não existe", MsgBoxStyle.Exclamation, mSystemName)
                End If
            End If
            sx_PutString("P_PHOTO", mImageFile)

            sx_Commit()
            sx_Unlock(sx_RecNo())

            sx_Close()

            ' Notes are written only when their trimmed text differs from the text loaded, and
            ' only inside a confirmed save.
            If mOrigNotes <> Trim(sNotes.Text) Then
                xSaveNotes("P", mProduct, Trim(sNotes.Text))
            End If
        End If

        ' The fields are protected again whether or not the save was confirmed.
        xProtect()

    End Sub


#End Region

End Class
