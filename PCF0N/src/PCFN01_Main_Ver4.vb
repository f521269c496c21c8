' Builds the main form and settles its working folders before any other use of the form. The
' constructor picks one of two layouts, reads the D_PATH1 and D_PATH9 fields from the first record
' of the PCFDIR table in the temp folder, and lets the first command-line argument replace mPath1.
' xSAFT_SetPath then runs with those paths in place. Dispose releases the designer components
' before the base form.
Imports System.IO
Imports System.Xml
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Xml.Serialization
Imports System.Xml.Schema
Imports Apollo.ApolloAPI


Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    Public Sub New()
        PureComponents.EntrySet.Licensing.RunTimeLicenseKey = "YOUR-ENTRYSET-RUNTIME-LICENSE-KEY"

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        sx_SetCentury(-1)
        sx_SetDateFormat(2)
        Dim mVERSION As String = Application.ProductVersion()

        mPrgFolder = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
        mSAFT_ProgramFolder = mPrgFolder & "\Beldavel\LaserWin\"
        ' The first branch runs only when the LaserWin folder exists under Program Files and the
        ' E:\AA2000_SAFT2 folder does not. Any other combination uses the fixed E: layout. And
        ' evaluates both Exists checks every time.
        If System.IO.Directory.Exists(mSAFT_ProgramFolder) And Not System.IO.Directory.Exists("E:\AA2000_SAFT2") Then
            mEnvironment = "Produção"
            mSAFT_ProgramFolder = mPrgFolder & "\Beldavel\LaserWin\"
            mTempFolder = "C:\L2000Temp"
            Dim nSts As Integer
            nSts = sx_Use(mTempFolder & "\PCFDIR", "PCFDIR", OPEN_READONLY, SDEFOX)
            sx_GoTop()
            mPath1 = Trim(sx_GetString("D_PATH1"))
            ' Ensures D_PATH1 ends with a backslash so file names can be appended directly. An
            ' empty D_PATH1 is left empty.
            If mPath1.Length > 0 AndAlso mPath1.Substring(mPath1.Length - 1) <> "\" Then mPath1 = mPath1 & "\"
            ' Unlike mPath1, a backslash is always appended here, so an empty D_PATH9 yields "\".
            mPath9 = Trim(sx_GetString("D_PATH9")) & "\"
            sx_CloseAll()
            Dim UserGuideFile As String = mSAFT_ProgramFolder & "Help\LASER_SAFT.chm"
            If My.Application.CommandLineArgs.Count > 0 Then
                ' The argument replaces the table value, is uppercased and always gets a trailing
                ' backslash: "d:\data" becomes "D:\DATA\".
                mPath1 = Trim(My.Application.CommandLineArgs(0).ToUpper) & "\"
            End If
        Else
            mEnvironment = "Desenvolvimento"
            mSAFT_ProgramFolder = "E:\AA2000_SAFT2\PCF0N\bin\Release"
            mTempFolder = "C:\L2000Temp\"
            Dim nSts As Integer
            nSts = sx_Use(mTempFolder & "\PCFDIR", "PCFDIR", OPEN_READONLY, SDEFOX)
            sx_GoTop()
            mPath1 = Trim(sx_GetString("D_PATH1"))
            If mPath1.Length > 0 AndAlso mPath1.Substring(mPath1.Length - 1) <> "\" Then mPath1 = mPath1 & "\"
            sx_CloseAll()
            mPath9 = "E:\AA2000_SAFT2\PCF0N\bin\Release"
            If My.Application.CommandLineArgs.Count > 0 Then
                mPath1 = Trim(My.Application.CommandLineArgs(0).ToUpper) & "\"
            End If
        End If

        ' Called after both branches, so mPath1, mPath9 and mSAFT_ProgramFolder already hold their
        ' final values.
        xSAFT_SetPath()

    End Sub 'New

    Private Property Right(ByVal mTempFolder As String, ByVal p2 As Integer) As String
        Get
            Return _right
        End Get
        Set(ByVal value As String)
            _right = value
        End Set
    End Property

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer

    Dim xDoc As New XmlDocument

#End Region

#Region "Overriding ..."
    ' Override Dispose to Clean Up Component List:
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is only created when the designer adds components, so it is
        ' checked for Nothing first.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region
End Class  ' PCFN01_Main_Ver4 
