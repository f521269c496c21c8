Imports System.Data.OleDb
Imports PureComponents.EntrySet
Imports PureComponents.EntrySet.Controls
Imports System.Windows.Forms
Imports System.IO
Imports System.Drawing.Printing
Imports Rebex.Net
Imports Rebex.IO
Imports System.Resources
Imports System.Xml
Imports Apollo.ApolloAPI

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    Public Sub New()
        xDoc = New XmlDocument
        ' The runtime key is set before InitializeComponent so that the EntrySet controls created
        ' by the designer code already see it.
        PureComponents.EntrySet.Licensing.RunTimeLicenseKey = "YOUR-ENTRYSET-RUNTIME-LICENSE-KEY"
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        '-------------------------Inicializações de Caminhos
        mLang = "p"                                                                 'l idioma
        ' Century and date format are set before any table is opened, so dates read later use a
        ' four-digit year in dd-mm-yyyy form.
        sx_SetCentury(-1)                                                           '* forçar o século CC=século
        sx_SetDateFormat(2)                                                         '* formato da data DF=formato (2=dd-mm-yyyy)
        mVersion = Application.ProductVersion                                       '* versão da laserwin
        ' In a 32-bit process on 64-bit Windows this returns the x86 Program Files folder.
        mPrgFolder = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) '* programas
        mSAFT_ProgramFolder = mPrgFolder & "\Beldavel\LaserWin\"                   '* programas Laser SSL
        ' Production is chosen only when the LaserWin program folder exists and the
        ' E:\AA2000_SAFT2 development folder does not, so a machine that has both runs in
        ' development mode.
        If Directory.Exists(mSAFT_ProgramFolder) And Not Directory.Exists("E:\AA2000_SAFT2") Then    'implementação do SAFT
            mEnvironment = "Produção"                           'ambiente de implementação-- versão Release para client  e git
            mSAFT_ProgramFolder = mPrgFolder & "\Beldavel\LaserWin\"               '* programas
            mTempFolder = "C:\L2000Temp"
            fPCFDIR = mTempFolder & "\PCFDIR"                                       '* PCFDIR
            rc = sx_Use(fPCFDIR, "PCFDIR", OPEN_READONLY, SDEFOX)                   '* abre o ficheiro
            ' Only the first record of PCFDIR is read, so D_PATH1 and D_PATH9 come from that
            ' record alone.
            sx_GoTop()                                                              'vai para o primeiro registo
            mPath1 = Trim(sx_GetString("D_PATH1"))
            ' A blank D_PATH1 is left empty. A
            ' trailing backslash is added only when missing, so "C:\CLI" and "C:\CLI\" both become
            ' "C:\CLI\".
            If mPath1.Length > 0 AndAlso mPath1.Substring(mPath1.Length - 1) <> "\" Then mPath1 = mPath1 & "\" '* CX pasta dos clientes
            ' The backslash is appended whether or not D_PATH9 already ends with one.
            mPath9 = Trim(sx_GetString("D_PATH9")) & "\"                            '* C9 directorio LASERWIN
            ' This closes every open table, not only PCFDIR, so it runs after both paths have been
            ' read.
            sx_CloseAll()                                                           '* fecha o ficheiro
            mHelpFile = mSAFT_ProgramFolder & "Help\LASER_SAFT.chm"                 'ficheiro de ajuda
            '---------------------'linha de comando
            If My.Application.CommandLineArgs.Count > 0 Then                        '* directorio PCF
                '* a pasta ja tem a barra no fim... nao tem o qual é diferente da produção!!!!
                mPath1 = Trim(My.Application.CommandLineArgs(0).ToUpper) & "\"
            End If
        Else                   'ambiente de desenvolvimento
            mEnvironment = "Desenvolvimento"
            mSAFT_ProgramFolder = "E:\AA2000_SAFT2\PCF0N\bin\Release"            '* programas
            mTempFolder = "C:\L2000Temp\"
            mHelpFile = "E:\AA2000_SAFT\Help\!SSL!\Microsoft_HTML_Help\LASER_SAFT.chm"    'ficheiro de ajuda
            fPCFDIR = mTempFolder & "\PCFDIR"                                       '* PCFDIR
            rc = sx_Use(fPCFDIR, "PCFDIR", OPEN_READONLY, SDEFOX)                   '* abre o ficheiro
            sx_GoTop()                                                              'vai para o primeiro registo
            mPath1 = Trim(sx_GetString("D_PATH1"))
            If mPath1.Length > 0 AndAlso mPath1.Substring(mPath1.Length - 1) <> "\" Then mPath1 = mPath1 & "\" '* CX pasta dos clientes
            ' As in production, the table is closed once D_PATH1 has been read, before any
            ' command-line override.
            sx_CloseAll()                                                           '* fecha o ficheiro
            mPath9 = "E:\AA2000_SAFT2\PCF0N\bin\Release"
            'linha de comando
            If My.Application.CommandLineArgs.Count > 0 Then  '* directorio PCF
                '* a pasta ja tem a barra no fim... nao tem o qual é diferente da produção!!!!
                mPath1 = Trim(My.Application.CommandLineArgs(0).ToUpper) & "\"  '* directorio PCF
            End If
        End If
        '------------------------------------------------------
        SAFT1.xSAFT_SetPath()

    End Sub

    ''' <summary>
    ''' Both parameters are ignored, so every argument pair reads and writes the same _right field.
    ''' </summary>
    Private Property Right(ByVal mTempFolder As String, ByVal p2 As Integer) As String
        Get
            Return _right
        End Get
        Set(ByVal str_VarName As String)
            _right = str_VarName
        End Set
    End Property

    ''' <summary>
    ''' Designer components are released only on an explicit Dispose, not from the finalizer path.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
