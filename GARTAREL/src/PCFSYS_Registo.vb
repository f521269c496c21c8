' Registers the installation and then creates the data folders and their starting tables on a
' chosen drive. On load it fills a drive list and derives a machine key from the C: volume serial
' number. It fills the company fields from the configuration tables if they exist; otherwise it
' reads a one-record temporary registration table, creating that table the first time. The
' register button checks the fields, saves them to the temporary table and draws a PDF request
' form over an embedded background image. The create button accepts only an activation code equal
' to the hexadecimal text of the serial. It then copies table files into DATA, USER and SYST,
' records the paths and the form fields, and starts an external program on the DATA folder.
Imports System.Drawing.Text
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.Compatibility
Imports Apollo.ApolloAPI

Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1FlexGrid.ImportExport
Imports C1.Win.C1Sizer
Imports C1.C1Pdf

Public Class PCFSYS_Registo
    Inherits System.Windows.Forms.Form

    Private GaugeFiles As Integer
    Private GaugePercent As Integer
    ''' <summary>
    ''' Expected activation code, the uppercase hexadecimal text of nSerial, set in Load and
    ''' compared exactly with the typed code in btnCriaFich_Click; for example, a serial of 255
    ''' gives "FF", so "ff" or "0FF" would be rejected.
    ''' </summary>
    Private mActiva As String
    ''' <summary>
    ''' Absolute value of the C: volume serial, set in Load; it is printed in decimal on the PDF
    ''' form, while the activation code is its hex form.
    ''' </summary>
    Private nSerial As Integer
    Private Sub PCFSYS_Registo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sDrive.AllHeaderCaptions = "Drv"
        Dim ld, Serialc, [mE], mF, mG

        Dim mDrv As String() = System.Environment.GetLogicalDrives
        ld = 0
        For [mE] = 0 To mDrv.Length - 1
            mF = mDrv([mE])
            ' String comparison keeps only drives that sort after "B:\", so A:\ and B:\ are
            ' skipped; ld counts the rows actually added, so it indexes each new row and then sets
            ' how many rows are visible.
            If mF > "B:\" Then
                sDrive.AddRow()
                sDrive.ItemText(ld, 0) = mF
                ld += 1
            End If
        Next [mE]
        sDrive.MaxVisible = ld
        ' Preselects the drive of the current data path, e.g. an mPath1 of "D:\PCFFILES\DATA\"
        ' gives "D:\".
        sDrive.EditText = Mid(mPath1, 1, 1) + ":\"

        Dim fso As New Scripting.FileSystemObject
        Dim Mydisk As Scripting.Drive
        ' Only drive C feeds the key; if there is no C drive, nSerial stays 0 and mActiva stays
        ' Nothing, so no typed code can pass the check.
        For Each Mydisk In fso.Drives
            If Mydisk.DriveLetter = "C" Then
                Serialc = Mydisk.SerialNumber
                mG = Math.Abs(Serialc)
                nSerial = CInt(mG)
                mActiva = String.Format("{0:X}", nSerial)
                sChave.Text = mG
            End If
        Next Mydisk
        '
        mMsg = ""
        mMsg = mMsg + "Esta janela serve para fazer o registo e posteriormente criar uma nova base de dados do LaserWin."
        mMsg = mMsg + vbCrLf + vbCrLf
        mMsg = mMsg + "Antes de criar a base de dados o programa tem de ser registado. Para fazer o registo preencha os dados do formulário e use o botão Registar. O sistema gera um formulário em formato pdf que deve ser enviado por email para a Beldavel, Lda. Num curto espaço de tempo enviar-lhe-emos o Código de Activação pela mesma via."
        mMsg = mMsg + vbCrLf + vbCrLf
        mMsg = mMsg + "Quando cria a base de dados o Operador pode escolher a unidade (drive) onde pretende que esses dados sejam colocados. Num computador isolado a base de dados é normalmente colocada em C:\; numa rede os dados são normalmente colocados em F:\"
        mMsg = mMsg + vbCrLf + vbCrLf
        mMsg = mMsg + "O operador pode criar uma base de dados vazia ou então criar uma base de dados de teste já com alguns Clientes, Fornecedores e Produtos adicionados."
        mMsg = mMsg + vbCrLf + vbCrLf
        mMsg = mMsg + "Após cria a base de dados devem definir-se alguns parametros de configuração do sistema. Use o programa LaserWin Utilitários para aceder à Configuração do sistema."
        mMsg = mMsg + vbCrLf + vbCrLf
        mMsg = mMsg + "Por questões de segurança o sistema não permite criar uma base de dados em cima de uma já existênte. Para criar uma nova base de dados no mesmo local de uma já existênte apage manualmente o directório \PCFFILES"
        mMsg = mMsg + vbCrLf + vbCrLf
        mMsg = mMsg + "Inicialmente use o Código de Operador CCS e a Palavra Chave X para aceder aos programas. Posteriormente pode definir outros Operadores em LaserWin Utilitários."
        Label01.Text = mMsg
        '
        If IO.File.Exists(fPCFCNF & ".dbf") Then
            xGetCNF()
            btnCriaFich.Enabled = False
        Else
            If IO.File.Exists(mTempFolder + "RegDbf.dbf") Then
                xGetRegDbf()
            Else
                xCreateRegDbf()
            End If
        End If
        '
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        sTag.Visible = False
        Button1.Visible = False
        GaugeBox.Visible = False
        '
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Only a warning; the form closes either way.
        If Not IO.File.Exists(fPCFCNF & ".dbf") Then
            MsgBox("Vai sair sem ter criado a Base de Dados", MsgBoxStyle.Exclamation, mSystemName)
        End If
        mStatus = "SAIR"
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Reads the first record of the two configuration tables into the form; if either table has no
    ''' records, it is closed and End stops the whole application.
    ''' </summary>
    Public Function xGetCNF()
        XUSE(fPCFCNF, "SHARE")
        If sx_RecCount() = 0 Then
            sx_Close()
            MsgBox("PCFCNF danificado. Não pode continuar.", MsgBoxStyle.Critical)
            End
        End If
        sx_GoTop()
        sCompany1.Text = sx_GetString("R_COMPANY1")
        sCompany2.Text = sx_GetString("R_COMPANY2")
        sContrib.Text = Trim(sx_GetString("R_CONTRIB"))
        sSigla.Text = sx_GetString("R_SIGLA")
        sAddr1.Text = Trim(sx_GetString("R_ADDR_1"))
        sAddr2.Text = Trim(sx_GetString("R_ADDR_2"))
        sAddr3.Text = Trim(sx_GetString("R_ADDR_3"))
        sPhones.Text = Trim(sx_GetString("R_PHONES"))
        sEmail.Text = Trim(sx_GetString("R_EMAIL"))
        sx_Close()
        '
        XUSE(fPCFCNF2, "SHARE")
        If sx_RecCount() = 0 Then
            sx_Close()
            MsgBox("PCFCNF2 danificado. Não pode continuar.", MsgBoxStyle.Critical)
            End
        End If
        sx_GoTop()
        sContact.Text = sx_GetString("R_CONTACT")
        sx_Close()
    End Function

    ''' <summary>
    ''' Creates the database: checks the activation code, builds the folder tree on the chosen
    ''' drive, copies the template tables, stores the paths and form fields, then starts the
    ''' external program.
    ''' </summary>
    Private Sub btnCriaFich_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCriaFich.Click
        If Not Len(Trim(sActiv.Text)) > 0 Then
            Label1.Visible = False
            Label2.Visible = False
            Label3.Visible = False
            sTag.Visible = False
            Button1.Visible = False
            GaugeBox.Visible = False
            MsgBox("É necessário introduzir um Código de Activação.", MsgBoxStyle.Critical, mSystemName)
            Exit Sub
        End If
        ' A wrong code also disables this button, so another try needs the form opened again.
        If sActiv.Text <> mActiva Then
            Label1.Visible = False
            Label2.Visible = False
            Label3.Visible = False
            btnCriaFich.Enabled = False
            sTag.Visible = False
            Button1.Visible = False
            GaugeBox.Visible = False
            MsgBox("Código de Activação Inválido.", MsgBoxStyle.Critical, mSystemName)
            Exit Sub
        End If
        '
        'cria directório PCFFILES\DATA onde Drive
        mPath1 = Trim(sDrive.EditText) + "PCFFILES\DATA"
        ' With the line above, paths come from the drive text, e.g. "D:\" gives
        ' "D:\PCFFILES\DATA", "D:\PCFFILES\USER" and "D:\PCFFILES\SYST", with no trailing
        ' backslash yet.
        mPath2 = Trim(sDrive.EditText) + "PCFFILES\USER"
        mPath3 = Trim(sDrive.EditText) + "PCFFILES\SYST"
        ' CreateDirectory also creates the PCFFILES parent when it is missing.
        If Not Directory.Exists(mPath1) Then
            System.IO.Directory.CreateDirectory(mPath1)
        End If
        If Not Directory.Exists(mPath2) Then
            System.IO.Directory.CreateDirectory(mPath2)
        End If
        If Not Directory.Exists(mPath3) Then
            System.IO.Directory.CreateDirectory(mPath3)
        End If
        'copia ficheiros para PCFFILES\DATA
        Dim DirectoryFrom, DirectoryTo2 As String
        Dim DirectoryTo3, FileNameFrom, FileExtension, Counter
        ' The source folders depend on mEnvironment and the test-data checkbox; only the DATA
        ' source switches to TESTE, while USER and SYST come from the same folders either way.
        If mEnvironment = "Produção" Then
            If sTeste.Checked Then
                DirectoryFrom = mPrgFolder + "\Beldavel\LaserWin\TESTE"
                DirectoryTo2 = mPrgFolder + "\Beldavel\LaserWin\USER"
                DirectoryTo3 = mPrgFolder + "\Beldavel\LaserWin\SYST"
            Else
                DirectoryFrom = mPrgFolder + "\Beldavel\LaserWin\DATA"
                DirectoryTo2 = mPrgFolder + "\Beldavel\LaserWin\USER"
                DirectoryTo3 = mPrgFolder + "\Beldavel\LaserWin\SYST"
            End If
        Else
            If sTeste.Checked Then
                DirectoryFrom = "L:\Pcffiles\Win\TESTE"
                DirectoryTo2 = "L:\Pcffiles\Win\USER"
                DirectoryTo3 = "L:\Pcffiles\Win\SYST"
            Else
                DirectoryFrom = "L:\Pcffiles\Win\DATA"
                DirectoryTo2 = "L:\Pcffiles\Win\USER"
                DirectoryTo3 = "L:\Pcffiles\Win\SYST"
            End If
        End If
        Counter = 0
        ' Each target is the source path with its folder prefix replaced by the new folder, e.g.
        ' ...\TESTE\X.DBF becomes D:\PCFFILES\DATA\X.DBF; the last four characters, uppercased,
        ' pick the extension, and existing files are overwritten.
        For Each FileNameFrom In Directory.GetFiles(DirectoryFrom)
            Dim FileNameTo As String = Replace(FileNameFrom, DirectoryFrom, mPath1)
            FileExtension = FileNameTo.Substring(FileNameTo.Length - 4).ToUpper
            If FileExtension = ".DBF" Or FileExtension = ".FPT" Then
                System.IO.File.Copy(FileNameFrom, FileNameTo, True)
                Counter += 1
            End If
        Next
        ' USER and SYST take .DBF and .CDX files, where DATA took .DBF and .FPT.
        For Each FileNameFrom In Directory.GetFiles(DirectoryTo2)
            Dim FileNameTo As String = Replace(FileNameFrom, DirectoryTo2, mPath2)
            FileExtension = FileNameTo.Substring(FileNameTo.Length - 4).ToUpper
            If FileExtension = ".DBF" Or FileExtension = ".CDX" Then
                System.IO.File.Copy(FileNameFrom, FileNameTo, True)
                Counter += 1
            End If
        Next
        For Each FileNameFrom In Directory.GetFiles(DirectoryTo3)
            Dim FileNameTo As String = Replace(FileNameFrom, DirectoryTo3, mPath3)
            FileExtension = FileNameTo.Substring(FileNameTo.Length - 4).ToUpper
            If FileExtension = ".DBF" Or FileExtension = ".CDX" Then
                System.IO.File.Copy(FileNameFrom, FileNameTo, True)
                Counter += 1
            End If
        Next
        '
        Label1.Visible = True
        Label2.Visible = True
        Label3.Visible = True
        btnCriaFich.Enabled = True
        sTag.Visible = True
        Button1.Visible = True
        GaugeBox.Visible = True
        '
        mPath2 = Replace(mPath3.ToUpper, "SYST", "USER")
        mPath4 = Replace(mPath3.ToUpper, "SYST", "CORR")
        mPath5 = Replace(mPath3.ToUpper, "SYST", "ACCT")
        mPath6 = Replace(mPath3.ToUpper, "SYST", "RECH")
        ' The directory table is opened exclusively, and its first record gets the six paths
        ' without trailing backslashes.
        rc = sx_Use(fPCFDIR, "PCFDIR", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()
        sx_PutString("D_PATH1", mPath1)
        sx_PutString("D_PATH2", mPath2)
        sx_PutString("D_PATH3", mPath3)
        sx_PutString("D_PATH4", mPath4)
        sx_PutString("D_PATH5", mPath5)
        sx_PutString("D_PATH6", mPath6)
        sx_Commit()
        sx_Close()
        ' Separators are added only after the paths are stored, so the shared globals end in a
        ' backslash; mPath7 to mPath9 are not set here and just get a backslash appended.
        mPath1 = mPath1 + "\"
        mPath2 = mPath2 + "\"
        mPath3 = mPath3 + "\"
        mPath4 = mPath4 + "\"
        mPath5 = mPath5 + "\"
        mPath6 = mPath6 + "\"
        mPath7 = mPath7 + "\"
        mPath8 = mPath8 + "\"
        mPath9 = mPath9 + "\"
        xSetPath()
        xUpdateCNF()
        '
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        btnCriaFich.Enabled = False
        sTag.Visible = False
        Button1.Visible = False
        GaugeBox.Visible = False
        '
        Dim ArqNtx As ProcessStartInfo
        ArqNtx = New ProcessStartInfo
        ' The external program comes from a fixed path in development and from mPath9 otherwise;
        ' its only argument is the DATA folder, now ending in a backslash. Process.Start does not
        ' wait, so the success message can appear while it still runs.
        If mEnvironment = "Desenvolvimento" Then
            ArqNtx.FileName = "e:\xpcf\pcfcdx.exe"
        Else
            ArqNtx.FileName = mPath9 + "pcfcdx.exe"
        End If
        ArqNtx.Arguments = mPath1
        ArqNtx.WindowStyle = ProcessWindowStyle.Normal
        Process.Start(ArqNtx)
        MsgBox("Base de Dados criada com sucesso!", MsgBoxStyle.Exclamation, mSystemName)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Only warns; the unavailable drive stays selected, and the problem shows up later when
    ''' folders are created on it.
    ''' </summary>
    Private Sub sDrive_SelChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sDrive.SelChange
        If Not IO.Directory.Exists(sDrive.EditText) Then
            MsgBox("Esse drive não está disponível", MsgBoxStyle.Critical, mSystemName)
        End If
    End Sub
    ''' <summary>
    ''' Writes the form fields into the first record of both configuration tables; each table is
    ''' opened exclusively, record-locked, committed and closed in turn.
    ''' </summary>
    Public Function xUpdateCNF()

        rc = sx_Use(fPCFCNF, "PCFCNF", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()
        sx_Rlock(sx_RecNo())
        sx_PutString("R_COMPANY1", sCompany1.Text)
        sx_PutString("R_COMPANY2", sCompany2.Text)
        sx_PutString("R_SIGLA", sSigla.Text)
        sx_PutString("R_CONTRIB", sContrib.Text)
        sx_PutString("R_ADDR_1", sAddr1.Text)
        sx_PutString("R_ADDR_2", sAddr2.Text)
        sx_PutString("R_ADDR_3", sAddr3.Text)
        sx_PutString("R_PHONES", sPhones.Text)
        sx_PutString("R_EMAIL", sEmail.Text)
        sx_Commit()
        sx_Close()
        XUSE(fPCFCNF2, "EXCLUSIVE")
        sx_GoTop()
        sx_Rlock(sx_RecNo())
        sx_PutString("R_CONTACT", sContact.Text)
        sx_Commit()
        sx_Close()

    End Function

    ''' <summary>
    ''' Checks the registration fields, saves them and produces the PDF request form that is then
    ''' opened for the operator.
    ''' </summary>
    Private Sub btnRegisto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegisto.Click
        ' Without the PDF reader flag the form closes instead of producing the request.
        If mAdobeInstalled = "0" Then
            MsgBox("Esta opção necessita do Adobe Acrobat Reader instalado no seu computador", MsgBoxStyle.Critical)
            Me.Dispose()
            Exit Sub
        End If
        mMsg = ""
        ' Each failed check appends one line to mMsg, so all problems are reported together in one
        ' message box.
        If Not Len(Trim(sCompany1.Text)) > 0 Then mMsg = "Nome da Empresa tem de ser entrado" + vbCrLf
        Dim mContrib As String = Trim(sContrib.Text)
        ' The taxpayer number must be exactly nine characters with no spaces.
        If Len(mContrib) <> 9 Then mMsg = mMsg + "Nº de Contribuinte tem de ter 9 caracteres" + vbCrLf
        If InStr(mContrib, Space(1)) > 0 Then mMsg = mMsg + "Nº de Contribuinte não pode conter espaços" + vbCrLf
        ' Mid past the end of the text gives an empty string, and Val of that or of a non-digit
        ' gives 0, so the check below runs without error on short or bad input.
        Dim c1 = Val(Mid(mContrib, 1, 1))
        Dim c2 = Val(Mid(mContrib, 2, 1))
        Dim c3 = Val(Mid(mContrib, 3, 1))
        Dim c4 = Val(Mid(mContrib, 4, 1))
        Dim c5 = Val(Mid(mContrib, 5, 1))
        Dim c6 = Val(Mid(mContrib, 6, 1))
        Dim c7 = Val(Mid(mContrib, 7, 1))
        Dim c8 = Val(Mid(mContrib, 8, 1))
        Dim c9 = Val(Mid(mContrib, 9, 1))

        ' Check digit: the first eight digits are weighted 9 down to 2 and the sum is taken mod
        ' 11; a remainder of 0 or 1 needs a ninth digit of 0, otherwise it needs 11 minus the
        ' remainder. Example 123456789: the sum is 156, 156 - 14*11 = 2, so the ninth digit must
        ' be 9, and it passes.
        Dim r1 = c1 * 9 + c2 * 8 + c3 * 7 + c4 * 6 + c5 * 5 + c6 * 4 + c7 * 3 + c8 * 2
        Dim r2 = Int(r1 / 11)
        Dim r3 = r1 - (r2 * 11)
        Select Case r3
            Case Is = 0, 1
                If c9 <> 0 Then mMsg = mMsg + "Número de Contribuinte inválido" + vbCrLf
            Case Else
                If c9 <> 11 - r3 Then mMsg = mMsg + "Número de Contribuinte inválido" + vbCrLf
        End Select
        '
        If Not Len(Trim(sSigla.Text)) > 0 Then mMsg = mMsg + "Sigla (nome abreviado) tem de ser entrado" + vbCrLf
        If Not Len(Trim(sAddr1.Text)) > 0 Then mMsg = mMsg + "Endereço tem de ser entrado" + vbCrLf
        If Not Len(Trim(sPhones.Text)) > 0 Then mMsg = mMsg + "Telefone tem de ser entrado" + vbCrLf
        If Not Len(Trim(sEmail.Text)) > 0 Then mMsg = mMsg + "Email tem de ser entrado" + vbCrLf
        If Not Len(Trim(sContact.Text)) > 0 Then mMsg = mMsg + "Nome do Contacto tem de ser entrado" + vbCrLf
        If Len(Trim(mMsg)) > 0 Then
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If
        '
        Dim currentAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim myStream As Stream
        ' The resource name is the root namespace plus the file name; if either changes, the
        ' lookup finds nothing and FromStream fails.
        myStream = currentAssembly.GetManifestResourceStream("GARTAREL.Registo.jpg") 'namespace.filename
        Dim myImage As Image = System.Drawing.Image.FromStream(myStream)

        ' create new document:
        C1Pdf.Clear()
        ' This rc is a local RectangleF for the whole page, not the rc used elsewhere for table
        ' call results; the image is centred and clipped to it.
        Dim rc As RectangleF = C1Pdf.PageRectangle
        C1Pdf.DrawImage(myImage, rc, ContentAlignment.MiddleCenter, ImageSizeModeEnum.Clip)
        '
        Dim sf As StringFormat = New StringFormat()
        sf.LineAlignment = StringAlignment.Center
        sf.Alignment = StringAlignment.Near
        '
        Dim mText2, mText3
        ' Values are drawn in blue at fixed page points over the background image; second-column
        ' items are offset from mColX.
        Dim mColX As Integer = 85
        Dim FontItem As Font = New Font("Arial", 11)
        '
        mText2 = Trim(sCompany1.Text) + " " + Trim(sCompany2.Text)
        Dim rect2 As New PointF(mColX, 238) : C1Pdf.DrawString(mText2, FontItem, System.Drawing.Brushes.Blue, rect2)
        '
        mText3 = Trim(sAddr1.Text) + vbCrLf + Trim(sAddr2.Text) + vbCrLf + Trim(sAddr3.Text)
        Dim rect3 As New PointF(mColX, 320) : C1Pdf.DrawString(mText3, FontItem, System.Drawing.Brushes.Blue, rect3)
        '
        Dim rect4 As New PointF(mColX, 495) : C1Pdf.DrawString(sContrib.Text, FontItem, System.Drawing.Brushes.Blue, rect4)
        Dim rect5 As New PointF(mColX + 180, 495) : C1Pdf.DrawString(sContact.Text, FontItem, System.Drawing.Brushes.Blue, rect5)
        Dim rect6 As New PointF(mColX, 575) : C1Pdf.DrawString(sPhones.Text, FontItem, System.Drawing.Brushes.Blue, rect6)
        ' The key is printed as the decimal nSerial, not as the hex activation text.
        Dim rect7 As New PointF(mColX + 200, 575) : C1Pdf.DrawString(nSerial, FontItem, System.Drawing.Brushes.Blue, rect7)
        Dim rect8 As New PointF(mColX, 633) : C1Pdf.DrawString(sEmail.Text, FontItem, System.Drawing.Brushes.Blue, rect8)
        '
        Dim rect9 As New PointF(445, 705) : C1Pdf.DrawString(Date.Today.ToShortDateString, FontItem, System.Drawing.Brushes.Blue, rect9)
        '
        xPutRegDbf()
        Dim FileName As String = mTempFolder + "LaserWinRegisto.pdf"
        C1Pdf.Save(FileName)
        myImage.Dispose()
        myStream.Dispose()
        ' Opens the saved PDF with the program the shell associates with that file type.
        Process.Start(FileName)
    End Sub

    ''' <summary>
    ''' Creates the temporary registration table with eleven character fields; mFlds must match the
    ''' number of CreateField calls made before CreateExec.
    ''' </summary>
    Public Function xCreateRegDbf() ' Cria RegDbf
        Dim mFile As String = mTempFolder + "RegDbf.DBF"
        Dim rc
        Dim mFlds As Integer = 11
        ' create the table
        rc = sx_CreateNew(mFile, "RegDbf", SDEFOX, mFlds)
        sx_CreateField("R_COMPANY1", "C", 35, 0)
        sx_CreateField("R_COMPANY2", "C", 35, 0)
        sx_CreateField("R_CONTRIB", "C", 14, 0)
        sx_CreateField("R_SIGLA", "C", 35, 0)
        sx_CreateField("R_ADDR_1", "C", 35, 0)
        sx_CreateField("R_ADDR_2", "C", 35, 0)
        sx_CreateField("R_ADDR_3", "C", 35, 0)
        sx_CreateField("R_PHONES", "C", 35, 0)
        sx_CreateField("R_EMAIL", "C", 40, 0)
        sx_CreateField("R_CONTACT", "C", 40, 0)
        sx_CreateField("R_SERIAL", "C", 20, 0)
        sx_CreateExec()
        sx_Close()
    End Function
    ''' <summary>
    ''' Adds a blank record only when the table is empty, otherwise overwrites the first record, so
    ''' the table keeps a single registration.
    ''' </summary>
    Public Function xPutRegDbf()
        Dim rc
        rc = sx_Use(mTempFolder + "RegDbf.DBF", "RegDbf", OPEN_EXCLUSIVE, SDEFOX)
        If sx_RecCount() = 0 Then
            sx_AppendBlank()
        Else
            sx_GoTop()
        End If
        sx_PutString("R_COMPANY1", sCompany1.Text)
        sx_PutString("R_COMPANY2", sCompany2.Text)
        sx_PutString("R_CONTRIB", sContrib.Text)
        sx_PutString("R_SIGLA", sSigla.Text)
        sx_PutString("R_ADDR_1", sAddr1.Text)
        sx_PutString("R_ADDR_2", sAddr2.Text)
        sx_PutString("R_ADDR_3", sAddr3.Text)
        sx_PutString("R_PHONES", sPhones.Text)
        sx_PutString("R_EMAIL", sEmail.Text)
        sx_PutString("R_CONTACT", sContact.Text)
        ' R_SERIAL holds the key text currently shown in sChave.
        sx_PutString("R_SERIAL", sChave.Text)
        sx_Commit()
        sx_Close()
    End Function
    ''' <summary>
    ''' Restores the saved registration, including sChave from R_SERIAL, which replaces the key Load
    ''' just computed; mActiva is untouched, so activation still depends on the current C: drive.
    ''' </summary>
    Public Function xGetRegDbf()
        Dim rc
        rc = sx_Use(mTempFolder + "RegDbf.DBF", "RegDbf", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()
        sCompany1.Text = sx_GetString("R_COMPANY1")
        sCompany2.Text = sx_GetString("R_COMPANY2")
        sContrib.Text = Trim(sx_GetString("R_CONTRIB"))
        sSigla.Text = sx_GetString("R_SIGLA")
        sAddr1.Text = Trim(sx_GetString("R_ADDR_1"))
        sAddr2.Text = Trim(sx_GetString("R_ADDR_2"))
        sAddr3.Text = Trim(sx_GetString("R_ADDR_3"))
        sPhones.Text = Trim(sx_GetString("R_PHONES"))
        sEmail.Text = Trim(sx_GetString("R_EMAIL"))
        sContact.Text = sx_GetString("R_CONTACT")
        sChave.Text = sx_GetString("R_SERIAL")
        sx_Close()
    End Function

    Private Sub btnReturn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

    End Sub

End Class
