' Registers a PDF document in the document table, scanned through TWAIN or copied from an existing
' file. On load it reserves the next free document number from a counter table and proposes a
' target file name built from it. Both input paths leave the result in mScanFile, show it in
' Viewer1 and load the viewer's current page into Imaging1, so printing and the clipboard act on
' the page that is shown. btnSave_Click copies mScanFile to the chosen name and appends a record
' with the reserved number, the Assunto and Grupo choices that xLoadTabs fills, and the viewer's
' page count. The zoom buttons, the knob handlers and the file loads keep the knob and the viewer
' zoom in step.
Imports System.IO

Partial Public Class PCFSYS_Scan
    Inherits System.Windows.Forms.Form
    '
    Private mScanFile As String = Dranovik1.mTempFolder & "Temp.pdf"
    ''' <summary>
    ''' Target path of the saved copy, set from sFile in btnSave_Click and stored in the FILE field.
    ''' </summary>
    Private FichName As String = ""
    ''' <summary>
    ''' Last knob value, clamped to 20..240 by the pointer handler and applied as the viewer zoom
    ''' when the mouse is released.
    ''' </summary>
    Private zValor As Double
    Private knob1 As Dundas.Gauges.WinControl.Knob
    ''' <summary>
    ''' Document number reserved in Load; it is written to DOCNUM on save and shown in the
    ''' confirmation message.
    ''' </summary>
    Private mDocNumber As String
    ''' <summary>
    ''' Handle of an image opened from a picture file; only RefreshPictureInformations sets it,
    ''' closePicture releases it, and it stays zero until such a file is opened.
    ''' </summary>
    Private nNativeImageHandle As Integer
    '
    Private Sub PCFSYS_Scan_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim NewNumber, StrNumber As Object

        ' The Assunto and Grupo lists are filled before the form is shown.
        xLoadTabs()

        Imaging1.SetLicenseNumber("YOUR_GDPICTURE_LICENSE_KEY")
        Viewer1.SetLicenseNumber("YOUR_GDPICTURE_LICENSE_KEY")
        Me.nNativeImageHandle = 0
        ' The knob is cached so the zoom buttons and file loads can move it directly; it holds a
        ' percentage, matching Viewer1.Zoom times 100.
        knob1 = Me.GaugeContainer1.CircularGauges.Item("Default").Knobs.Item("Default")
        knob1.Value = 100.0 ' 100% zoom!
        ' initial state of mouse mode is scroll mode
        ' ie mouse left button click scroll the viewer content
        Viewer1.MouseMode = CType(2, GdPicturePro4.ViewerMouseMode)
        '
        ' Set new panel name ...
        '
        NicePanel2.HeaderText = Imaging1.TwainGetDefaultSourceName()

        If Dranovik1.mSmallScreen Then Me.WindowState = FormWindowState.Maximized

        ' Removing any leftover temp PDF means the existence check in btnSave_Click passes only
        ' after a scan or a document load in this session.
        If File.Exists(mScanFile) Then File.Delete(mScanFile)

' Loop target: each pass reserves the next number and comes back here if a document already uses
' it.
TryAgain:
        '****************************************************
        ' Procura o próximo número do documento ...
        '****************************************************
        DranovikX.XUSE(Dranovik1.fPCFCNF, "RW")
        Apollo.ApolloAPI.sx_GoTop()
        StrNumber = Apollo.ApolloAPI.sx_GetString("R_DOCNUM")
        ' An empty counter is treated as DOC00000, so the first document gets DOC00001.
        If Trim(StrNumber) = "" Then StrNumber = "DOC00000"
        NewNumber = CInt(Mid(StrNumber, 4, 5))
        ' Keeps the three-character prefix and adds one to the five digits, padding by adding to
        ' 100001 and dropping the leading digit: DOC00041 gives 100042, then 00042, so DOC00042;
        ' DOC99999 gives 200000 and wraps to DOC00000.
        StrNumber = Mid(StrNumber, 1, 3) & Mid(CStr(100001 + NewNumber), 2, 5)
        ' The counter is written back and its table closed before the uniqueness check, so each
        ' retry starts from the number just stored, and a number stays used even if the form
        ' closes without saving.
        Apollo.ApolloAPI.sx_PutString("R_DOCNUM", StrNumber)
        Apollo.ApolloAPI.sx_Close()
        '
        DranovikX.XUSE(Dranovik1.fPCFDOC, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFDOC2"))
        ' Looks the candidate up in the PCFDOC2 order; reaching end of file means no document has
        ' it, so it is kept.
        Apollo.ApolloAPI.sx_Seek(StrNumber)
        If Apollo.ApolloAPI.sx_Eof() Then
            mDocNumber = StrNumber
            Apollo.ApolloAPI.sx_Close()
        Else
            Apollo.ApolloAPI.sx_Close()
            ' The number is taken, so the next one is reserved.
            GoTo TryAgain
        End If
        ' Whichever environment applies, the file is named after the reserved number with a .pdf
        ' extension; only the folder and the default paper source differ.
        If Dranovik1.mEnvironment = "Desenvolvimento" Then
            sFile.Text = "E:\Documentos_Legais\" & mDocNumber & ".pdf"
            rbVidro.Checked = False
            rbFeeder.Checked = True
            sInterface.Checked = False
        Else
            ' Dranovik1.mPath7 is joined directly to the number, so it must end with a path
            ' separator.
            sFile.Text = Dranovik1.mPath7 & mDocNumber & ".pdf"
            rbVidro.Checked = True
            rbFeeder.Checked = False
            sInterface.Checked = False
        End If
    End Sub
    '
    Private Sub btnFirstpage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnFirstPage.Click
        Viewer1.DisplayFirstFrame()
    End Sub
    Private Sub btnLastpage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnLastPage.Click
        Viewer1.DisplayLastFrame()
    End Sub
    Private Sub btNextPage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnNextPage.Click
        Viewer1.DisplayNextFrame()
    End Sub
    Private Sub btPrevPage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPrevPage.Click
        Viewer1.DisplayPreviousFrame()
    End Sub
    Private Sub btnZoom100_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnZoom100.Click
        Viewer1.ZoomMode = CType(1, GdPicturePro4.ViewerZoomMode)
        Me.knob1.Value = 100
    End Sub
    '
    Private Sub btnZoomFit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnZoomFit.Click
        Dim vObj As Object
        Viewer1.ZoomMode = CType(2, GdPicturePro4.ViewerZoomMode)
        vObj = Viewer1.Zoom
        ' Viewer1.Zoom is a fraction, so a fit zoom of 0.75 sets the knob to 75.
        Me.knob1.Value = (Viewer1.Zoom * 100.0)
    End Sub
    '
    Private Sub btnZoomIn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnZoomIn.Click
        Viewer1.ZoomStep = 10
        ' The knob moves by the same 10 as the viewer's ZoomStep so the two stay in step.
        Me.knob1.Value = (Me.knob1.Value + 10)
        Viewer1.ZoomIN()
    End Sub
    '
    Private Sub btnZoomOut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnZoomOut.Click
        Viewer1.ZoomStep = 10
        Me.knob1.Value = (Me.knob1.Value - 10)
        Viewer1.ZoomOUT()
    End Sub
    Public Sub mnClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnclose.Click
        ' Releases both the Imaging1 image and the viewer content.
        closePicture()
        ClearForm()
    End Sub
    '
    Public Sub mnOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnopen.Click
        ' The previous image is released before a new one replaces nNativeImageHandle, otherwise
        ' the old handle would be lost.
        closePicture()
        cmddlgOpen.FileName = ""
        cmddlgOpen.Filter = "Picture|*.bmp;*.dib;*.gif;*.jpg;*.jpeg;*.tga;*.tif;*.exif;*.png;*.ico;*.pcx;*.emf;*.wmf;*.dib"
        cmddlgOpen.ShowDialog()
        ' An empty FileName after the dialog means the user cancelled.
        If cmddlgOpen.FileName <> "" Then
            Imaging1.CreateImageFromFile(cmddlgOpen.FileName)
            If Imaging1.GetStat() = GdPicturePro4.ImagingStatus.OK Then
                Me.RefreshPictureInformations()
            End If
        End If
    End Sub
    Public Sub mnopenpdf_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnopenpdf.Click
        cmddlgOpen.FileName = ""
        cmddlgOpen.Filter = "PDF|*.pdf"
        cmddlgOpen.ShowDialog()
        If cmddlgOpen.FileName <> "" Then
            Viewer1.DisplayFromPdfFile(cmddlgOpen.FileName)
            ' Loads the viewer's current page into Imaging1 so printing and the clipboard use the
            ' page that is shown.
            Imaging1.SetNativeImage(Viewer1.GetNativeImage())
            ' Brings the knob to the zoom the viewer chose for the new file.
            Me.knob1.Value = Viewer1.Zoom * 100
        End If
    End Sub
    '
    Public Sub mnprintlandscape_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnprintlandscape.Click
        Imaging1.PrintSetOrientation(2)
        Imaging1.PrintImage()
        MsgBox("Enviou imagem para a impressora", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Dranovik1.mSystemName)
    End Sub
    Public Sub mnprintportrait_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnprintportrait.Click
        Imaging1.PrintSetOrientation(1)
        Imaging1.PrintImage()
        MsgBox("Enviou imagem para a impressora", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Dranovik1.mSystemName)
    End Sub
    '
    Public Sub mnSaveAs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnSaveAs.Click
        MsgBox("Opção em desenvolvimento - várias opções de save", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Dranovik1.mSystemName)
        Imaging1.SaveAsBmp(My.Application.Info.DirectoryPath & "\test.bmp")
        Imaging1.SaveAsJpeg(My.Application.Info.DirectoryPath & "\test.jpeg", 85)
        Imaging1.SaveAsTiff(My.Application.Info.DirectoryPath & "\testCCITT41bpp.tif", CType(4, GdPicturePro4.TifCompression), 1)
        Imaging1.SaveAsPng(My.Application.Info.DirectoryPath & "\test.png")
        Imaging1.SaveAsGif(My.Application.Info.DirectoryPath & "\test.gif")
        Imaging1.SaveAsPdf(My.Application.Info.DirectoryPath & "\test.pdf")
        Imaging1.SaveAsIco(My.Application.Info.DirectoryPath & "\test.ico")
    End Sub
    '
    Public Sub mnSetclipboard_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnSetclipboard.Click
        ' Copies Imaging1's image, which follows the viewer's page through PageChange and the load
        ' handlers.
        Imaging1.CopyToClipboard()
    End Sub
    '
    Private Sub closePicture()
        ' Uses the handle stored by RefreshPictureInformations, so the Imaging1 image it releases
        ' is the one opened through mnOpen.
        Imaging1.CloseImage(nNativeImageHandle)
        Viewer1.CloseImage()
    End Sub
    '
    Private Sub RefreshPictureInformations()
        '** This private procedure is called to refresh GUI
        '** after loading new image.
        If Imaging1.GetStat = GdPicturePro4.ImagingStatus.OK Then
            ' Display image
            nNativeImageHandle = Imaging1.GetNativeImage()
            ' The handle is kept in nNativeImageHandle so closePicture can release it later.
            Viewer1.DisplayFromImageRef(nNativeImageHandle)
        Else
            ' An error occurs
            MsgBox("Erro: " & Trim(Str(Imaging1.GetStat())), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Dranovik1.mSystemName)
        End If
    End Sub
    '
    Private Sub ClearForm()
        '*** This private procedure is called to clean fields.
        Viewer1.CloseImage()
    End Sub
    '
    Private Sub oGdViewer_KeyDownEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxGdPicturePro4.__GdViewer_KeyDownControlEvent)
        ' Each arrow key moves the matching scrollbar by 20 units; other keys are ignored.
        Select Case eventArgs.keyCode
            Case Keys.Up
                Viewer1.SetVScrollBarPosition(Viewer1.GetVScrollBarPosition() - 20)
            Case Keys.Down
                Viewer1.SetVScrollBarPosition(Viewer1.GetVScrollBarPosition() + 20)
            Case Keys.Left
                Viewer1.SetHScrollBarPosition(Viewer1.GetHScrollBarPosition() - 20)
            Case Keys.Right
                Viewer1.SetHScrollBarPosition(Viewer1.GetHScrollBarPosition() + 20)
        End Select
    End Sub
    '
    Private Sub oGdViewer_MouseMoveEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxGdPicturePro4.__GdViewer_MouseMoveControlEvent)
        Dim A, R, G, B, lColor As Integer
        lColor = Imaging1.PixelGetColor(Viewer1.GetMouseX(), Viewer1.GetMouseY)
        Dim ocA As Byte
        Dim ocR As Byte
        Dim ocG As Byte
        Dim ocB As Byte
        Imaging1.ColorGetARGBFromARGBValue(lColor, ocA, ocR, ocG, ocB)
    End Sub
    '
    Private Sub oGdViewer_PageChange(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Viewer1.PageChange
        ' Keeps Imaging1 on the page now shown so print and clipboard act on it; lbPage shows
        ' current/total, e.g. 3/5.
        Imaging1.SetNativeImage(Viewer1.GetNativeImage())
        lbPage.Text = Viewer1.Currentpage & "/" & Viewer1.NumPages
    End Sub
    '
    Private Sub oGdViewer_ZoomChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Viewer1.ZoomChanged
        ' Shown as a percentage, e.g. a zoom of 1.5 displays 150.
        txtZoom.Text = Viewer1.Zoom * 100.0
    End Sub
    '
    Private Sub InitScanConfig()
        'called to display the twain user interface
        'according to the checkbox state
        If sInterface.Checked = True Then
            Imaging1.TwainSetHideUI(False)
        Else
            Imaging1.TwainSetHideUI(True)
        End If
        '
        Imaging1.TwainSetIndicators(True)
        Imaging1.TwainSetAutoBrightness(True)
        'initialize twain in order to get properties
        Dim nScanState As Object = Imaging1.TwainGetState()
        ' extended scan status
        Dim bIsFeeder As Object = Imaging1.TwainIsFeederSelected()
        Dim bIsAutoFeed As Object = Imaging1.TwainIsAutoFeedOn()
        '
        Viewer1.ZoomMode = CType(2, GdPicturePro4.ViewerZoomMode)
        '
        If sDuplex.Checked = True Then
            Imaging1.TwainEnableDuplex(True)
        Else
            Imaging1.TwainEnableDuplex(False)
        End If
        '
        If Imaging1.TwainGetState < CType(4, GdPicturePro4.TwainState) Then
            ' Opens the default source only while the TWAIN state is below 4.
            Imaging1.TwainOpenDefaultSource()
        End If
        Imaging1.TwainGetSourceName(1)
        Dim nStatus As Object = Imaging1.TwainGetState()
        ' The feeder is selected here, but btxFromScanner_Click sets the feeder again from the
        ' paper-source radio buttons after this routine returns.
        Imaging1.TwainSelectFeeder(True)
        '
        ' scans using twain
        '
        Const paperSize As Long = 1
        Imaging1.TwainSetPaperSize(paperSize)
        Dim nPaperSize As Object = Imaging1.TwainGetPaperSize()
        Dim bHasFeeder As Object = Imaging1.TwainHasFeeder()
        Dim nScanSourceCount As Object = Imaging1.TwainGetSourceCount()
        Dim nScanSourceIconIndex As Object = 1
        '
    End Sub
    '
    Private Sub DisplayNativeImage()
        '** Display image - call after new scanning or change zoom value
        Viewer1.DisplayFromImageRef(Imaging1.GetNativeImage())
        Viewer1.ImageClosed()

    End Sub
    '
    Private Sub gaugeContainer1_PointerPositionChange(ByVal sender As System.Object, ByVal e As Dundas.Gauges.WinControl.PointerPositionChangeArg) Handles GaugeContainer1.PointerPositionChange
        ' The event argument is cast to ValueChangedEventArgs to read the new knob value.
        zValor = DirectCast(e, Dundas.Gauges.WinControl.ValueChangedEventArgs).Value
        ' Values are clamped to 20..240 and written back to the knob, so dragging past 240 leaves
        ' both the knob and zValor at 240.
        If zValor > 240 Then
            zValor = 240
            Me.GaugeContainer1.CircularGauges.Item("Default").Knobs.Item("Default").Value = CDbl(zValor)
        End If
        If zValor < 20 Then
            zValor = 20
            Me.GaugeContainer1.CircularGauges.Item("Default").Knobs.Item("Default").Value = CDbl(zValor)
        End If
    End Sub
    '
    Private Sub GaugeContainer1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GaugeContainer1.MouseUp
        ' The viewer zoom changes only when the mouse is released, using the last clamped value; a
        ' knob left at 150 passes 150 to SetZoom.
        Viewer1.SetZoom(CInt(zValor))
    End Sub
    '
    Private Sub miSelectScanner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSelectScanner.Click
        Imaging1.TwainSelectSource()
        'Display the selected scanner
        NicePanel2.HeaderText = Imaging1.TwainGetDefaultSourceName()
    End Sub
    '
    Private Sub miConfigScanner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miConfigScanner.Click
        ' Opens the default source first when the state is below 4, as InitScanConfig does.
        If Imaging1.TwainGetState < CType(4, GdPicturePro4.TwainState) Then
            Imaging1.TwainOpenDefaultSource()
        End If
        Imaging1.TwainShowSetupDialogSource(CInt(Me.Handle.ToInt32()))
    End Sub
    '
    Private Sub miFechaScanner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFechaScanner.Click
        Imaging1.TwainCloseSourceManager(CInt(Me.Handle.ToInt32()))
    End Sub
    '
    Private Sub btnAssuntos_Click(sender As Object, e As EventArgs) Handles btnAssuntos.Click
        ' The code set in Dranovik1.mTabela is the same code xLoadTabs filters on, U for Assunto
        ' and R for Grupo; the lists are reloaded after the editor closes so edits show at once.
        Dranovik1.mTabela = "U"
        Dim f1 As New PCFTAB_Tabelas
        f1.ShowDialog()
        xLoadTabs()
    End Sub
    '
    Private Sub btnGrupos_Click(sender As Object, e As EventArgs) Handles btnGrupos.Click
        Dranovik1.mTabela = "R"
        Dim f1 As New PCFTAB_Tabelas
        f1.ShowDialog()
        xLoadTabs()
    End Sub
    '
    '****************************************************
    ' FILL UP TABLES  Load TAB tabelas
    '****************************************************
    Function xLoadTabs()
        Dim nCounter As Object
        ' The loops below rely on the PCFTAB1 order keeping all rows of one T_TABELA code together
        ' after the seek.
        DranovikX.XUSE(Dranovik1.fPCFTAB, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFTAB1"))
        '
        sAssunto.AllHeaderCaptions = "Assunto"
        sAssunto.Items.Clear()
        Apollo.ApolloAPI.sx_Seek("U")
        nCounter = 0
        ' Reads rows until the code changes or the file ends; with no U rows the first test fails
        ' and the list holds only the trailing row.
        Do While Apollo.ApolloAPI.sx_GetString("T_TABELA") = "U" And Apollo.ApolloAPI.sx_Eof() = 0
            sAssunto.AddRow()
            sAssunto.ItemText(CInt(nCounter), 0) = Apollo.ApolloAPI.sx_GetString("T_DESCR")
            nCounter = nCounter + 1
            Apollo.ApolloAPI.sx_Skip(1)
        Loop
        ' One extra empty row is always added after the entries, and MaxVisible counts it: 4
        ' subjects give 5 rows and a MaxVisible of 5.
        sAssunto.AddRow()
        sAssunto.MaxVisible = CInt(nCounter + 1)
        '
        sGrupo.AllHeaderCaptions = "Grupo"
        sGrupo.Items.Clear()
        Apollo.ApolloAPI.sx_Seek("R")
        nCounter = 0
        Do While Apollo.ApolloAPI.sx_GetString("T_TABELA") = "R" And Apollo.ApolloAPI.sx_Eof() = 0
            sGrupo.AddRow()
            sGrupo.ItemText(CInt(nCounter), 0) = Apollo.ApolloAPI.sx_GetString("T_DESCR")
            nCounter = nCounter + 1
            Apollo.ApolloAPI.sx_Skip(1)
        Loop
        sGrupo.AddRow()
        sGrupo.MaxVisible = CInt(nCounter + 1)
        ' A single close covers both lists because both read the same open table.
        Apollo.ApolloAPI.sx_Close()


        Return True
    End Function
    '
    Private Sub PCFSYS_Scan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape disposes the form without saving; the number reserved in Load stays used.
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub
    '
    Private Sub btxFromScanner_Click(sender As Object, e As EventArgs) Handles btxFromScanner.Click
        ' Nothing happens unless the user confirms the named default source.
        If MsgBox("Vai digitalizar um documento através do " & Imaging1.TwainGetDefaultSourceName(), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            If Imaging1.TwainOpenDefaultSource() Then
                ' InitScanConfig runs after the source is open and before the settings below,
                ' which replace its feeder choice.
                Call InitScanConfig()
                Dim nCounter As Integer = 0
                Imaging1.TwainSetAutoScan(True)
                Imaging1.TwainSetCurrentResolution(200)
                Imaging1.TwainSetCurrentPixelType(CType(2, GdPicturePro4.TwainPixelType))
                Imaging1.TwainSetCurrentBitDepth(8)
                ' The radio buttons pick glass or feeder; with neither checked the user is told
                ' and the glass is used.
                If rbVidro.Checked = True Then
                    Imaging1.TwainSetAutoFeed(False)
                    Imaging1.TwainSelectFeeder(False)
                ElseIf rbFeeder.Checked = True Then
                    Imaging1.TwainSetAutoFeed(True)
                    Imaging1.TwainSelectFeeder(True)
                Else
                    MsgBox("Do Vidro?", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Dranovik1.mSystemName)
                    Imaging1.TwainSelectFeeder(False)
                    Imaging1.TwainSetAutoFeed(False)
                End If
                '
                Viewer1.ZoomMode = CType(2, GdPicturePro4.ViewerZoomMode)
                '
                If sDuplex.Checked = True Then
                    Imaging1.TwainEnableDuplex(True)
                Else
                    Imaging1.TwainEnableDuplex(False)
                End If
                'We create the new document
                Imaging1.PdfNewPdf(mScanFile)
                ' Each nonzero return is one more acquired page; the loop ends when the source
                ' returns zero.
                While Imaging1.CreateImageFromTwain(CInt(Me.Handle.ToInt32())) <> 0
                    Dim tname As Integer = Imaging1.GetNativeImage()
                    ' Each page is shown as it arrives.
                    Call DisplayNativeImage()
                    'We add the current scan
                    nCounter = nCounter + 1
                    '
                    Imaging1.PdfAddImageFromImageID(tname)
                    Imaging1.CloseImage(tname)
                End While
                'we save the created document and set new dimensions of it.
                If nCounter > 0 Then
                    ' Image j becomes page j, sized to the image and drawn at the origin at full
                    ' size, so a 1700 by 2200 image gives a 1700 by 2200 page.
                    For j As Integer = 1 To nCounter
                        Imaging1.PdfSetPageDimensions(Imaging1.PdfGetImageWidth(j), Imaging1.PdfGetImageHeight(j))
                        Imaging1.PdfNewPage()
                        Imaging1.PdfDrawImage(j, 0, 0, CType(Imaging1.PdfGetImageWidth(j), System.Single), Imaging1.PdfGetImageHeight(j))
                        Imaging1.PdfEndPage()
                    Next
                    '
                    Imaging1.PdfSavePdf()
                    ' The saved file is reloaded so the viewer shows all pages and Imaging1 holds
                    ' the page shown.
                    Viewer1.DisplayFromPdfFile(mScanFile)
                    Imaging1.SetNativeImage(Viewer1.GetNativeImage())
                    '
                Else
                    ' No page was scanned: the empty document is written and removed, so btnSave finds no file.
                    Imaging1.PdfSavePdf()
                    If File.Exists(mScanFile) Then File.Delete(mScanFile)
                End If
                ' The source is closed on both branches.
                Imaging1.TwainCloseSource()
            Else
                MsgBox("Não consegue abrir o scanner seleccionado: " & Trim(Str(Imaging1.TwainGetState())), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Dranovik1.mSystemName)
            End If
        End If
    End Sub
    '
    Private Sub btxFromDocument_Click(sender As Object, e As EventArgs) Handles btxFromDocument.Click
        cmddlgOpen.FileName = ""
        cmddlgOpen.Filter = "Adobe Acrobat (*.pdf) |*.pdf"
        cmddlgOpen.ShowDialog()
        If cmddlgOpen.FileName <> "" Then
            ' The chosen PDF overwrites the temporary file, so save and email use mScanFile
            ' whichever way the document arrived.
            File.Copy(cmddlgOpen.FileName, mScanFile, True)
            Viewer1.DisplayFromPdfFile(mScanFile)
            Imaging1.SetNativeImage(Viewer1.GetNativeImage())
            Me.knob1.Value = Viewer1.Zoom * 100
        End If
    End Sub
    '
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim TextDesc As Object
        '
        TextDesc = sDescr.Text
        ' Description and target name are both required before anything is written.
        If Trim(TextDesc) = "" Then
            MsgBox("Tem de introduzir uma descrição para o Documento", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Dranovik1.mSystemName)
            Exit Sub
        End If
        If Trim(sFile.Text) = "" Then
            MsgBox("Tem de introduzir o nome do ficheiro", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Dranovik1.mSystemName)
            Exit Sub
        End If
        ' Without a scanned or loaded document there is nothing to copy, because Load deletes any
        ' earlier temp file.
        If System.IO.File.Exists(mScanFile) Then
            FichName = Trim(sFile.Text)
            If System.IO.File.Exists(FichName) Then
                ' Any existing file at the target path is replaced.
                System.IO.File.Delete(FichName)
            End If
            System.IO.File.Copy(mScanFile, FichName, True)
            ' Opened exclusive for the append; the lines that follow fill the new blank record.
            DranovikX.XUSE(Dranovik1.fPCFDOC, "EXCLUSIVE")
            Apollo.ApolloAPI.sx_AppendBlank()
            ' TYPE keeps the caller code for C, F, P, O, L, B, E and N; any other code, e.g. an
            ' empty mCallFrom, is stored as X.
            If Dranovik1.mCallFrom = "C" Then
                Apollo.ApolloAPI.sx_PutString("TYPE", "C")
            ElseIf Dranovik1.mCallFrom = "F" Then
                Apollo.ApolloAPI.sx_PutString("TYPE", "F")
            ElseIf Dranovik1.mCallFrom = "P" Then
                Apollo.ApolloAPI.sx_PutString("TYPE", "P")
            ElseIf Dranovik1.mCallFrom = "O" Then
                Apollo.ApolloAPI.sx_PutString("TYPE", "O")
            ElseIf Dranovik1.mCallFrom = "L" Then
                Apollo.ApolloAPI.sx_PutString("TYPE", "L")
            ElseIf Dranovik1.mCallFrom = "B" Or Dranovik1.mCallFrom = "E" Or Dranovik1.mCallFrom = "N" Then
                Apollo.ApolloAPI.sx_PutString("TYPE", Dranovik1.mCallFrom)
            Else
                Apollo.ApolloAPI.sx_PutString("TYPE", "X")
            End If
            Apollo.ApolloAPI.sx_PutString("ID", Dranovik1.mAECode)
            Apollo.ApolloAPI.sx_PutString("DOCNUM", mDocNumber)
            Apollo.ApolloAPI.sx_PutString("DESCR", TextDesc)
            Apollo.ApolloAPI.sx_PutString("FILE", FichName)
            Apollo.ApolloAPI.sx_PutString("GRUPO", sGrupo.EditText)
            Apollo.ApolloAPI.sx_PutString("ASSUNTO", sAssunto.EditText)
            Apollo.ApolloAPI.sx_PutString("OPER1", Dranovik1.mOper)
            Apollo.ApolloAPI.sx_PutDateString("DATE1", DateAndTime.Today.ToShortDateString)
            Apollo.ApolloAPI.sx_PutString("TIME1", DateAndTime.TimeOfDay)
            ' PAGES is the page count of whatever Viewer1 shows at save time.
            Apollo.ApolloAPI.sx_PutDouble("PAGES", Viewer1.NumPages)
            Apollo.ApolloAPI.sx_Commit()
            Apollo.ApolloAPI.sx_Close()
            MsgBox("A entrada foi registada  com o número " & mDocNumber, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, Dranovik1.mSystemName)
            ' The form closes after a successful save.
            Me.Dispose()
        Else
            MsgBox("Erro: o ficheiro " & mScanFile & " não existe!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Dranovik1.mSystemName)
        End If
    End Sub
    '
    Private Sub btnEmail_Click(sender As Object, e As EventArgs) Handles btnEmail.Click
        ' The attachment is the temporary PDF, not the saved copy; it and the function name are
        ' handed over through the shared Dranovik1 fields.
        Dranovik1.mAttachFileName = mScanFile
        Dranovik1.mFunction = "Mail Report"
        Dim fEmail = New PCFEML
        fEmail.ShowDialog()
    End Sub
    '
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        'Set orientation to 1 (Portrait) so the driver default settings for scale and dimensions will be used. 
        Imaging1.PrintSetOrientation(1)
        Imaging1.PrintImage()
        MsgBox("Imagem enviada para a impressora", vbInformation + vbOKOnly, Dranovik1.mSystemName)
    End Sub
    '
    '**********************************************************************
    ' RETURN
    '**********************************************************************
    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
