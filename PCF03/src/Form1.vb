' Hosts a PDF viewer that opens a PDF named on the command line or picked by the user, and writes
' signed or password-protected copies of it next to the original. On load it reads data paths from
' the first record of the PCFDIR table. It then reads the company record from the PCFCNF table
' under D_PATH1, keeping the R_CONTRIB value that decides which certificate signs. Signing and
' protecting both reread the path from the viewer, build a MergeDocument from it, draw a new file
' with a suffix and reopen that file in the viewer. Later actions therefore read the path of the
' copy now shown.
Imports System.IO
Imports ceTe.DynamicPDF
Imports ceTe.DynamicPDF.Cryptography
Imports ceTe.DynamicPDF.PageElements
Imports ceTe.DynamicPDF.PageElements.Forms
Imports ceTe.DynamicPDF.Merger
Imports ceTe.DynamicPDF.Viewer

Imports Apollo

Public Class Form1

    ''' <summary>
    ''' Element 0 is the executable, so a document name is looked for only at index 1.
    ''' </summary>
    Private mArgs() As String
    ''' <summary>
    ''' The error handlers test this for emptiness to decide whether to ask the user to load a file
    ''' first.
    ''' </summary>
    Private mPDFfile As String = ""
    Private mNewPdfName As String = ""
    Private mCompany As String = ""
    ''' <summary>
    ''' Value read from R_CONTRIB in PCFCNF; the signing handler compares it with fixed numbers to
    ''' choose or refuse a certificate.
    ''' </summary>
    Public mUContrib As String = ""
    Private mSigla As String = ""
    ''' <summary>
    ''' Location of the PCFDIR table opened on load; fPCFCNF is built later from a path read there.
    ''' </summary>
    Public fPCFDIR As String = "C:\L2000Temp\PCFDIR"
    Public fPCFCNF As String = ""
    Private mPath1 As String = ""
    Private mPath3 As String = ""

    ''' <summary>
    ''' Passed as the driver argument to every sx_Use call in this form.
    ''' </summary>
    Public SDEFOX As Short = 2
    Public OPEN_EXCLUSIVE As Short = 2
    Public OPEN_READONLY As Short = 1
    Public OPEN_READWRITE As Short = 0


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NicePanel1.Visible = False    ' Esconde painel de proteção por password

        Me.Text = "L2000 Assinaturas Digitais - versão 1.1 (24 Fev 2023)"

        '=======================================
        ' Se foi passado parâmetro opens pdf 
        '=======================================
        mArgs = Environment.GetCommandLineArgs()

        If mArgs.Length > 1 Then

            ' The argument is a base name without extension, e.g. "doc1" becomes
            ' C:\L2000Temp\doc1.pdf.
            mPDFfile = "C:\L2000Temp\" & mArgs(1) + ".pdf"

            If File.Exists(mPDFfile) Then
                PdfViewer1.Open(mPDFfile)
                ' Both paths are taken back from the viewer so they match what it actually opened.
                mPDFfile = PdfViewer1.FilePath
                mNewPdfName = PdfViewer1.FilePath
            Else
                MsgBox(mPDFfile & " NÃO EXISTE", MsgBoxStyle.Exclamation, "")
            End If
        End If


        AddHandler PdfViewer1.ContextMenuShowing, AddressOf MyPdfViewer_ContextMenuShowing  ' Remove menu de contexto do PdfViewer1  

        Dim mOpenMode
        Dim mShareMode

        ' Only the first record of PCFDIR is read, after sx_GoTop.
        mOpenMode = ApolloAPI.sx_Use(fPCFDIR, "PCFDIR", mShareMode, SDEFOX)

        ApolloAPI.sx_GoTop()

        mPath1 = Trim(ApolloAPI.sx_GetString("D_PATH1"))
        mPath3 = Trim(ApolloAPI.sx_GetString("D_PATH4"))

        ' All tables are closed before xLoadCompanyData opens PCFCNF.
        ApolloAPI.sx_CloseAll()

        ' Must be set before xLoadCompanyData, which opens the table at this path.
        fPCFCNF = mPath1 & "\PCFCNF"
        xLoadCompanyData()

    End Sub


    ''' <summary>
    ''' Reads the first PCFCNF record into mCompany, mUContrib and mSigla. An empty table is closed,
    ''' an error is shown and End stops the program, so no handler runs without company data.
    ''' </summary>
    Private Sub xLoadCompanyData()

        Dim mOpenMode
        Dim mShareMode
        Dim mRecCount As Integer = 0

        ' -------------------------
        ' Abre PCFCNF
        ' -------------------------

        mOpenMode = ApolloAPI.sx_Use(fPCFCNF, "PCFCNF", mShareMode, SDEFOX)

        ' -------------------------
        ' Se o ficheiro não tiver
        ' registos termina-se aqui
        ' -------------------------

        mRecCount = ApolloAPI.sx_RecCount()

        If mRecCount = 0 Then
            ApolloAPI.sx_Close()

            MsgBox("PCFCNF danificado. Não pode continuar.", vbCritical)
            End
        End If

        ' ----------------------
        ' Carrega dados da firma
        ' ----------------------

        ApolloAPI.sx_GoTop()

        ' mCompany and mSigla both come from R_SIGLA; only mSigla is trimmed.
        mCompany = ApolloAPI.sx_GetString("R_SIGLA")
        mUContrib = Trim(ApolloAPI.sx_GetString("R_CONTRIB"))
        mSigla = Trim(ApolloAPI.sx_GetString("R_SIGLA"))

        ApolloAPI.sx_Close()

    End Sub


    ''' <summary>
    ''' Signs the shown PDF with a certifying signature. The R_CONTRIB value decides first whether
    ''' signing may go on: three numbers need their own .pfx file in C:\L2000Temp, five more go on
    ''' with no file check, and any other value is refused.
    ''' </summary>
    Private Sub InserirAssinaturaDigitalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InserirAssinaturaDigitalToolStripMenuItem.Click

        If mUContrib = "500000019" Then
            If Not File.Exists("C:\L2000Temp\assinante.pfx") Then
                MsgBox("O ficheiro assinante.pfx não existe em C:\L2000Temp")
                Exit Sub
            End If

        ElseIf mUContrib = "500000027" Then
            If Not File.Exists("C:\L2000Temp\selvenor.pfx") Then
                MsgBox("O ficheiro selvenor.pfx não existe em C:\L2000Temp")
                Exit Sub
            End If

        ElseIf mUContrib = "500000035" Then
            If Not File.Exists("C:\L2000Temp\500000035.pfx") Then
                MsgBox("O ficheiro 500000035.pfx não existe em C:\L2000Temp")
                Exit Sub
            End If

        ElseIf mUContrib = "500000043" Or mUContrib = "500000051" Or mUContrib = "500000060" Or mUContrib = "500000078" Or mUContrib = "100000086" Then

        Else
            MsgBox(mUContrib & " invalido")
            Exit Sub
        End If


        On Error GoTo Erro

        mPDFfile = PdfViewer1.FilePath
        mNewPdfName = PdfViewer1.FilePath

        '============================================
        Dim finalDocument As New Merger.MergeDocument(mPDFfile)
        ' The signature field is placed on the first page only.
        Dim page = finalDocument.Pages(0)

        Dim oSig As New Signature("SigField", 67, 1650, 250, 30)
        Dim formattingStyle = New FormattedTextAreaStyle(FontFamily.Helvetica, 8)
        page.Elements.Add(oSig)

        ' Default certificate, kept for every accepted number except the two below, including the
        ' five that skipped the existence check.
        Dim mPfxFile As String = "C:\L2000Temp\selvenor.pfx"
        If mUContrib = "500000019" Then mPfxFile = "C:\L2000Temp\assinante.pfx"
        If mUContrib = "500000035" Then mPfxFile = "C:\L2000Temp\500000035.pfx"
        ' The certificate's password is the setting Pw, which Configuração saves protected.
        Dim mCertificado As New ceTe.DynamicPDF.Certificate(mPfxFile, Form2.xUnprotect(System.Configuration.ConfigurationManager.AppSettings("Pw")))
        ' NoChangesAllowed certifies the file so that no later changes are permitted.
        finalDocument.Certify("SigField", mCertificado, CertifyingPermission.NoChangesAllowed)

        ' Drops the last four characters (".pdf") and adds a suffix, e.g. C:\L2000Temp\doc1.pdf
        ' becomes C:\L2000Temp\doc1_signed.pdf.
        mNewPdfName = Mid(mPDFfile, 1, Len(mPDFfile) - 4) & "_signed.pdf"
        finalDocument.Draw(mNewPdfName)

        PdfViewer1.Open(mNewPdfName)

        If MsgBox("Foi criada uma cópia protegida e assinada digitalmente do documento no ecrã." & vbCrLf & vbCrLf & "Esse novo documento tem o nome: " & vbCrLf & mNewPdfName & vbCrLf & vbCrLf & "Quer abrir essa cópia com o Adobe Reader agora?", MsgBoxStyle.YesNo, "") = vbYes Then
            ' Opens the file with the program Windows associates with .pdf.
            Process.Start(mNewPdfName)
        End If


        Exit Sub

Erro:
        ' An empty path means no document was loaded, so the message asks for one instead of
        ' showing the raw error.
        If mPDFfile = "" Then
            MsgBox("Carregue primeiro um ficheiro PDF no ecrã ", vbCritical, "")

        Else
            MsgBox(Err().Description, vbCritical)

        End If

    End Sub


    ''' <summary>
    ''' Assigns an empty menu and cancels showing it, so right-clicking the viewer shows nothing.
    ''' </summary>
    Private Sub MyPdfViewer_ContextMenuShowing(ByVal sender As Object, ByVal e As ceTe.DynamicPDF.Viewer.ContextMenuShowingEventArgs)
        e.AssignedContextMenu = New ContextMenuStrip()
        e.Cancel = True
    End Sub


    ''' <summary>
    ''' Shows the panel holding the owner and user password boxes; btnSave and btnExit act on it.
    ''' </summary>
    Private Sub ProtegerPorPasswordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProtegerPorPasswordToolStripMenuItem.Click
        NicePanel1.Visible = True

    End Sub

    ''' <summary>
    ''' Starts Outlook through late-bound COM and opens a new mail window with the viewed PDF
    ''' attached, leaving recipients, subject and body for the user to fill in.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click

        Dim myOutlook
        Dim myItem

        On Error GoTo Erro

        mNewPdfName = PdfViewer1.FilePath

        myOutlook = CreateObject("Outlook.Application")
        If myOutlook Is Nothing Then Exit Sub

        ' Item type 0 is a mail message in Outlook's object model.
        myItem = myOutlook.CreateItem(0)

        myItem.To = ""
        myItem.bcc = ""
        myItem.subject = ""
        myItem.body = ""

        myItem.Attachments.Add(mNewPdfName)

        ' True shows the message window modally.
        myItem.Display(True)

        Exit Sub

Erro:
        If mPDFfile = "" Then
            MsgBox("Carregue primeiro um ficheiro PDF no ecrã ", vbCritical, "")

        Else
            MsgBox(Err().Description, vbCritical)

        End If

    End Sub

    Private Sub AbrirFicheiroToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AbrirFicheiroToolStripMenuItem.Click

        Using ofde As New OpenFileDialog()
            ofde.Filter = "PDF Files (.pdf)|*.pdf"
            ofde.InitialDirectory = "C:\L2000Temp"

            If ofde.ShowDialog() = DialogResult.OK Then
                PdfViewer1.Open(ofde.FileName)
                mPDFfile = PdfViewer1.FilePath
                mNewPdfName = PdfViewer1.FilePath
            End If

        End Using

    End Sub


    Private Sub ConfiguraçãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConfiguraçãoToolStripMenuItem.Click

        ' Opens the configuration form without blocking this one.
        Form2.Show()

    End Sub

    Private Sub SaídaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaídaToolStripMenuItem.Click
        Application.Exit()

    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        NicePanel1.Visible = False

    End Sub

    ''' <summary>
    ''' Writes an AES-128 encrypted copy of the shown PDF that needs the user password to open. Both
    ''' passwords are trimmed and must not be blank; the checks run in order so that the message
    ''' names the missing one.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        If Len(Trim(sOwnerPass.Text)) = 0 And Len(Trim(sUserPass.Text)) = 0 Then
            MsgBox("Palavras Passe não podem ser espaços", vbCritical, "")
            Exit Sub
        End If

        If Len(Trim(sOwnerPass.Text)) = 0 Then
            MsgBox("Palavra Passe do Proprietário do Documento tem de ser entrada", vbCritical, "")
            Exit Sub
        End If

        If Len(Trim(sUserPass.Text)) = 0 Then
            MsgBox("Palavra Passe de Abertura do Documento tem de ser entrada", vbCritical, "")
            Exit Sub
        End If

        mOwnerPass = Trim(sOwnerPass.Text)
        mUserPass = Trim(sUserPass.Text)


        On Error GoTo Erro

        mPDFfile = PdfViewer1.FilePath
        mNewPdfName = PdfViewer1.FilePath


        Dim finalDocument As New Merger.MergeDocument(mPDFfile)
        ' The entered passwords replace the constructor's passwords below, before the file is
        ' drawn.
        Dim oSecurity As New Cryptography.Aes128Security("owner", "user")

        oSecurity.AllowFormFilling = False
        oSecurity.AllowEdit = False
        oSecurity.AllowUpdateAnnotsAndFields = False
        ' Readers may print but may not edit, fill forms or change annotations and fields.
        oSecurity.AllowPrint = True

        oSecurity.UserPassword = mUserPass
        oSecurity.OwnerPassword = mOwnerPass

        finalDocument.Security = oSecurity

        ' Same naming as signing, e.g. doc1.pdf becomes doc1_protected.pdf.
        mNewPdfName = Mid(mPDFfile, 1, Len(mPDFfile) - 4) & "_protected.pdf"
        finalDocument.Draw(mNewPdfName)

        PdfViewer1.Open(mNewPdfName)

        If MsgBox("Foi criada uma cópia protegida por palavra passe do documento no ecrã." & vbCrLf & vbCrLf & "Quer abrir esse novo docmento com o Adobe Reader agora?", MsgBoxStyle.YesNo, "") = vbYes Then
            Process.Start(mNewPdfName)
        End If

        Exit Sub

Erro:

        If mPDFfile = "" Then
            MsgBox("Carregue primeiro um ficheiro PDF no ecrã ", vbCritical, "")

        Else
            MsgBox(Err().Description, vbCritical)

        End If

        ' Reached only through Erro; on success the panel stays as it is.
        NicePanel1.Visible = False

    End Sub
End Class
