' Shows the PDF whose path is stored in the current PCFDOC record and lets the user edit that
' record's description, group and subject. On load the form fills the group and subject lists from
' PCFTAB, reads the record at Lasernet1.mTblRec, opens the PDF in Viewer1 and hands the viewer's
' image to Imaging1 for printing. Page and zoom buttons drive Viewer1 and keep the knob in step
' with its zoom; releasing the knob applies the value captured while dragging. Save and Return
' reopen the same record read-write, write back their fields, commit and close, so each table is
' opened, used and closed within a single handler.
Option Explicit On
Imports System.IO
Public Class PCFSYS_View_Document

    ' Nome..........: PCFSYS_View_Document.VB
    ' Descri‡Æo.....: Program Module de Documentos
    ' M¢dulo........: Sys

    Dim zValor As Double
    ''' <summary>
    ''' The "Default" knob of the "Default" circular gauge, bound in Load; it shows zoom as a
    ''' percentage, Viewer1.Zoom * 100.
    ''' </summary>
    Dim knob1 As Dundas.Gauges.WinControl.Knob
    ''' <summary>
    ''' Path read from the FILE field; used to open the viewer, as the panel header and as the email
    ''' attachment.
    ''' </summary>
    Dim mFichPDF As String
    ''' <summary>
    ''' Handle passed to Imaging1.CloseImage; reset to 0 in Load and set by
    ''' RefreshPictureInformations.
    ''' </summary>
    Dim nNativeImageHandle As Integer

    Private Sub PCFSYS_View_Document_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' xLoadTabs opens and closes PCFTAB on its own, so it finishes before PCFDOC is opened
        ' below.
        xLoadTabs()

        '**************************************************************
        '* ABRE FICHEIROS
        '
        LasernetX.XUSE((Lasernet1.fPCFDOC), "SHARE")
        '
        '**************************************************************
        '* ACERTA NO TAG
        '
        Apollo.ApolloAPI.sx_Go(Lasernet1.mTblRec)
        '
        '****************************************************************
        '* ENTRADA DE DADOS
        '
        Dim mID As String = Trim(Apollo.ApolloAPI.sx_GetString("ID"))
        ' All fields are read here while the table is open, because sx_Close follows before they
        ' are used.
        mFichPDF = Trim(Apollo.ApolloAPI.sx_GetString("FILE"))

        Dim mDescr = Trim(Apollo.ApolloAPI.sx_GetString("DESCR"))
        ' The group is also kept in Lasernet1.mGrupo, where other forms can read it.
        Lasernet1.mGrupo = Trim(Apollo.ApolloAPI.sx_GetString("GRUPO"))
        Dim mAssunto = Trim(Apollo.ApolloAPI.sx_GetString("ASSUNTO"))
        '
        '**************************************************************
        '* FECHA FICHEIROS
        '
        Apollo.ApolloAPI.sx_Close()
        '
        sDescr.Text = mDescr
        ' EditText is set directly, so the stored value shows even when it is not one of the
        ' loaded list rows.
        sGrupo.EditText = Lasernet1.mGrupo
        sAssunto.EditText = mAssunto
        '
        Imaging1.SetLicenseNumber("YOUR_GDPICTURE_LICENSE_KEY")
        Viewer1.SetLicenseNumber("YOUR_GDPICTURE_LICENSE_KEY")
        ' Clears any image from both controls before the PDF is shown, then the handle is reset to
        ' 0.
        closePicture()
        nNativeImageHandle = 0

        ' The knob starts at 100 and is overwritten with the real zoom once the PDF is displayed.
        knob1 = GaugeContainer1.CircularGauges("Default").Knobs("Default")
        knob1.Value = 100
        Viewer1.MouseMode = 2

        NicePanel2.HeaderText = mFichPDF
        btnMinimize.Visible = False

        ' With an empty or wrong path the message reads "Ficheiro <path> não existe" and the form
        ' is disposed, but the lines after End If still run.
        If File.Exists(mFichPDF) Then

            Viewer1.DisplayFromPdfFile(mFichPDF)
            ' Imaging1 receives the displayed page so printing and pixel reads act on it;
            ' PageChange repeats this for every later page.
            Imaging1.SetNativeImage(Viewer1.GetNativeImage)
            ' A viewer zoom of 1.0 sets the knob to 100.
            knob1.Value = Viewer1.Zoom * 100
            lbPage.Text = Viewer1.Currentpage & "/" & Viewer1.NumPages

        Else
            MsgBox("Ficheiro " & mFichPDF & " não existe", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle))
            Dispose()
        End If

        If Lasernet1.mSmallScreen Then Me.WindowState = FormWindowState.Maximized

    End Sub
    ''' <summary>
    ''' Displays Imaging1's image only when its status is OK; otherwise shows the numeric status
    ''' code.
    ''' </summary>
    Private Sub RefreshPictureInformations()

        If Imaging1.GetStat = GdPicturePro4.ImagingStatus.OK Then
            'Get a native gdPicture image handle from the original GdPicture image handle.
            nNativeImageHandle = Imaging1.GetNativeImage
            'Display the page from the GdPicture image handle.
            Viewer1.DisplayFromImageRef(nNativeImageHandle)

        Else
            MsgBox("Erro: " & Trim(Str(Imaging1.GetStat)))
        End If
    End Sub

    Private Sub closePicture()
        Imaging1.CloseImage(nNativeImageHandle)
        Viewer1.CloseImage()
    End Sub


    ''' <summary>
    ''' Writes back only the page count, not the edited description, group or subject, then closes
    ''' the form.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReturn.Click

        '**************************************************************
        '* ABRE FICHEIROS
        '
        LasernetX.XUSE((Lasernet1.fPCFDOC), "RW")
        '
        '**************************************************************
        '* ACERTA NO TAG
        '
        Apollo.ApolloAPI.sx_Go(Lasernet1.mTblRec)
        '
        '****************************************************************
        '* SAVE PAGINAS
        '
        Apollo.ApolloAPI.sx_PutDouble("PAGES", CType(Viewer1.NumPages, Double))
        ' Commit comes before sx_Close so the PAGES value is stored.
        Apollo.ApolloAPI.sx_Commit()
        '
        '**************************************************************
        '* FECHA FICHEIROS
        '
        Apollo.ApolloAPI.sx_Close()
        '
        Me.Dispose()

    End Sub
    ''' <summary>
    ''' Page buttons only move the viewer; the PageChange handler then refreshes Imaging1 and the
    ''' page label.
    ''' </summary>
    Private Sub btFirstpage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnFirstPage.Click
        Viewer1.DisplayFirstFrame()
    End Sub

    Private Sub btLastPage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnLastPage.Click
        Viewer1.DisplayLastFrame()
    End Sub

    Private Sub btNextPage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnNextPage.Click
        Viewer1.DisplayNextFrame()
    End Sub

    Private Sub btPrevPage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPrevPage.Click
        Viewer1.DisplayPreviousFrame()
    End Sub

    Private Sub btZoomFit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnZoomFit.Click
        ' After switching zoom mode the knob is set from whatever zoom the viewer then reports.
        Viewer1.ZoomMode = CType(2, GdPicturePro4.ViewerZoomMode)
        Dim z = Viewer1.Zoom
        knob1.Value = Viewer1.Zoom * 100
    End Sub

    Private Sub btZoomIn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnZoomIn.Click
        Viewer1.ZoomStep = 10
        ' The knob moves 10 points alongside a viewer step of 10; from 100 it goes to 110.
        knob1.Value = knob1.Value + 10
        Viewer1.ZoomIN()
    End Sub

    Private Sub btZoomOut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnZoomOut.Click
        Viewer1.ZoomStep = 10
        knob1.Value = knob1.Value - 10
        Viewer1.ZoomOUT()
    End Sub
    ''' <summary>
    ''' Prints Imaging1's image, which is the page last handed over in Load or PageChange.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click

        Imaging1.PrintSetOrientation(1)
        Imaging1.PrintImage()
        MsgBox("Imagem enviada para a impressora", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Information, MsgBoxStyle))

    End Sub
    ''' <summary>
    ''' The PDF path and the function name are passed to the modal PCFEML form through Lasernet1
    ''' fields.
    ''' </summary>
    Private Sub btnEmail_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEmail.Click

        Lasernet1.mAttachFileName = mFichPDF
        Lasernet1.mFunction = "Mail Report"

        Dim Form As New PCFEML
        Form.ShowDialog()

    End Sub
    ''' <summary>
    ''' Each arrow key moves the matching scroll bar by 20; other keys are ignored.
    ''' </summary>
    Private Sub oGdViewer_KeyDownEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxGdPicturePro4.__GdViewer_KeyDownControlEvent)
        Select Case eventArgs.keyCode

            Case System.Windows.Forms.Keys.Up
                Viewer1.SetVScrollBarPosition(Viewer1.GetVScrollBarPosition - 20)

            Case System.Windows.Forms.Keys.Down
                Viewer1.SetVScrollBarPosition(Viewer1.GetVScrollBarPosition + 20)

            Case System.Windows.Forms.Keys.Left
                Viewer1.SetHScrollBarPosition(Viewer1.GetHScrollBarPosition - 20)

            Case System.Windows.Forms.Keys.Right
                Viewer1.SetHScrollBarPosition(Viewer1.GetHScrollBarPosition + 20)

        End Select
    End Sub

    Private Sub oGdViewer_MouseMoveEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxGdPicturePro4.__GdViewer_MouseMoveControlEvent)
        Dim ALPHA, RED, GREEN, BLUE As Byte
        ' Reads the colour under the mouse from Imaging1 and splits it into the four byte locals.
        Dim nColor As System.Int32 = Imaging1.PixelGetColor(Viewer1.GetMouseX, Viewer1.GetMouseY)
        Imaging1.ColorGetARGBFromARGBValue(nColor, ALPHA, RED, GREEN, BLUE)

    End Sub
    ''' <summary>
    ''' Keeps Imaging1 on the displayed page and updates the label, for example "2/5".
    ''' </summary>
    Private Sub oGdViewer_PageChange(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Viewer1.PageChange
        Imaging1.SetNativeImage(Viewer1.GetNativeImage)
        lbPage.Text = CType(Viewer1.Currentpage & "/" & Viewer1.NumPages, String)
    End Sub
    Private Sub oGdViewer_ZoomChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Viewer1.ZoomChanged
        ' Only the text box is updated here; the knob is set by the handlers that change zoom.
        txtZoom.Text = Viewer1.Zoom * 100
    End Sub
    Private Sub gaugeContainer1_PointerPositionChange(ByVal sender As Object, ByVal e As Dundas.Gauges.WinControl.PointerPositionChangeArg) Handles GaugeContainer1.PointerPositionChange

        ' Storing the value instead of zooming avoids re-rendering on every pointer move.
        zValor = e.Value
    End Sub
    Private Sub GaugeContainer1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GaugeContainer1.MouseUp
        ' The knob value, a percentage such as 150, is passed to SetZoom unchanged; before any
        ' drag it is 0.
        Viewer1.SetZoom(zValor)
    End Sub
    Private Sub PCFSYS_View_Document_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form without saving anything.
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Fills the subject list with PCFTAB rows of table "U" and the group list with rows of table
    ''' "R", then closes PCFTAB; it always returns True.
    ''' </summary>
    Function xLoadTabs()
        '

        LasernetX.XUSE((Lasernet1.fPCFTAB), "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFTAB1"))

        '
        sAssunto.AllHeaderCaptions = "Assunto"
        sAssunto.Items.Clear()
        ' Relies on the PCFTAB1 order keeping rows of one table together, so the loop stops at the
        ' first row of another table or at end of file.
        Apollo.ApolloAPI.sx_Seek("U")
        Dim x = 0
        Do While Apollo.ApolloAPI.sx_GetString("T_TABELA") = "U" And Apollo.ApolloAPI.sx_Eof = 0
            sAssunto.AddRow()
            sAssunto.set_ItemText(x, 0, Apollo.ApolloAPI.sx_GetString("T_DESCR"))
            x += 1
            Apollo.ApolloAPI.sx_Skip(1)
        Loop
        ' An extra empty row follows the data; with 3 subjects there are 4 rows and MaxVisible is
        ' 4.
        sAssunto.AddRow()
        sAssunto.MaxVisible = x + 1

        '
        sGrupo.AllHeaderCaptions = "Grupo"
        sGrupo.Items.Clear()
        Apollo.ApolloAPI.sx_Seek("R")
        x = 0
        Do While Apollo.ApolloAPI.sx_GetString("T_TABELA") = "R" And Apollo.ApolloAPI.sx_Eof = 0
            sGrupo.AddRow()
            sGrupo.set_ItemText(x, 0, Apollo.ApolloAPI.sx_GetString("T_DESCR"))
            x += 1
            Apollo.ApolloAPI.sx_Skip(1)
        Loop
        sGrupo.AddRow()
        sGrupo.MaxVisible = x + 1
        '
        '**************************************************************
        '* FECHA FICHEIROS
        '
        Apollo.ApolloAPI.sx_Close()
        '
        Return True
    End Function
    ''' <summary>
    ''' Writes the edited fields and page count to the current record but leaves the form open.
    ''' </summary>
    Private Sub btnSave_ClickEvent(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click

        '
        '**************************************************************
        '* ABRE FICHEIROS
        '
        LasernetX.XUSE((Lasernet1.fPCFDOC), "RW")
        '
        '**************************************************************
        '* ACERTA NO TAG
        '
        Apollo.ApolloAPI.sx_Go(Lasernet1.mTblRec)
        '
        '**************************************************************
        '* Retorna DADOS
        '
        Apollo.ApolloAPI.sx_PutString("DESCR", sDescr.Text)
        Apollo.ApolloAPI.sx_PutString("GRUPO", sGrupo.EditText)
        Apollo.ApolloAPI.sx_PutString("ASSUNTO", sAssunto.EditText)
        'change pages
        Apollo.ApolloAPI.sx_PutDouble("PAGES", CType(Viewer1.NumPages, Double))
        '
        Apollo.ApolloAPI.sx_Commit()
        '
        '**************************************************************
        '* FECHA FICHEIROS
        '
        Apollo.ApolloAPI.sx_Close()
    End Sub

    Private Sub btnAssuntos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAssuntos.Click
        ' mTabela tells PCFTAB_Tabelas which table to edit; the lists are reloaded after the
        ' dialog closes so changes appear.
        Lasernet1.mTabela = "U"
        Dim Form As New PCFTAB_Tabelas
        Form.ShowDialog()
        xLoadTabs()
    End Sub

    Private Sub btnGrupos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGrupos.Click
        Lasernet1.mTabela = "R"
        Dim Form As New PCFTAB_Tabelas
        Form.ShowDialog()
        xLoadTabs()
    End Sub

    ''' <summary>
    ''' Hides NicePanel3 and widens the viewer panel to 900, docked left, then shows the button that
    ''' restores the normal layout.
    ''' </summary>
    Private Sub btZoom100_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnZoom100.Click
        NicePanel3.Visible = False
        NicePanel2.Dock = DockStyle.Left
        NicePanel2.BringToFront()
        NicePanel2.Width = 900
        Viewer1.Width = Me.Width - 20
        Viewer1.ZoomMode = CType(3, GdPicturePro4.ViewerZoomMode)
        Dim z = Viewer1.Zoom
        knob1.Value = Viewer1.Zoom * 100
        btnMinimize.Visible = True
    End Sub

    ''' <summary>
    ''' Restores the fixed sizes and position of the normal layout and resets the knob to the
    ''' resulting zoom.
    ''' </summary>
    Private Sub btnMinimize_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMinimize.Click
        NicePanel3.Visible = True
        NicePanel2.Dock = DockStyle.None
        NicePanel2.Width = 501
        NicePanel2.Left = 470

        Viewer1.Width = 484
        Viewer1.ZoomMode = CType(3, GdPicturePro4.ViewerZoomMode)
        Dim z = Viewer1.Zoom
        knob1.Value = Viewer1.Zoom * 100
        btnMinimize.Visible = False

        btnMinimize.BringToFront()

    End Sub

End Class
