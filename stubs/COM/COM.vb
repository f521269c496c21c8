' Stand-in for the COM classes the program makes with CreateObject or New (Scripting.FileSystemObject,
' WScript.Shell, the SMS gateway SMS_COMAPILib.SMS, ADOX/ADODB for Jet .mdb files, MSDATASRC, Word.Application). Each
' class carries the ProgId that CreateObject looks for. They are hosts: the SMS gateway sends nothing,
' WScript.Shell starts nothing, and Jet databases cannot be made on this machine.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Scripting

    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject
        ' The drive letters of this machine's Windows file system (the folders of $WINROOT).
        Public ReadOnly Property Drives As List(Of Drive)
            Get
                Dim root = Environment.GetEnvironmentVariable("WINROOT")
                If String.IsNullOrEmpty(root) OrElse Not Directory.Exists(root) Then Return New List(Of Drive)
                Return Directory.GetDirectories(root).Select(Function(d) Path.GetFileName(d)).Where(Function(n) n.Length = 1 AndAlso Char.IsLetter(n(0))).Select(Function(n) New Drive With {.DriveLetter = n.ToUpperInvariant(), .Folder = Path.Combine(root, n)}).ToList()
            End Get
        End Property

        Public Function GetFile(FilePath As String) As Global.Interop.Scripting.File
            If Not System.IO.File.Exists(FilePath) Then Throw New FileNotFoundException("Ficheiro não encontrado", FilePath)
            Return New Global.Interop.Scripting.File With {.Path = FilePath}
        End Function
    End Class

    Public Class Drive
        Public Property DriveLetter As String
        Friend Folder As String
        ' The volume's serial number: the id of the file system that holds the drive's folder (statvfs), folded to
        ' 32 bits as a Windows serial is.
        Public ReadOnly Property SerialNumber As Integer
            Get
                Dim buf = Marshal.AllocHGlobal(512)
                Try
                    If statvfs(Folder, buf) <> 0 Then Throw New IOException("Drive " & DriveLetter & ": não disponível")
                    Dim id = Marshal.ReadIntPtr(buf, 8 * IntPtr.Size).ToInt64() ' f_fsid, after two longs and six block/file counts
                    Dim v = (id Xor (id >> 32)) And &HFFFFFFFFL
                    Return CInt(If(v > Integer.MaxValue, v - &H100000000L, v))
                Finally
                    Marshal.FreeHGlobal(buf)
                End Try
            End Get
        End Property
        <DllImport("libc", SetLastError:=True)>
        Private Shared Function statvfs(path As String, buf As IntPtr) As Integer
        End Function
    End Class

End Namespace

Namespace Interop.Scripting

    Public Class File
        Public Property Path As String
        ' Mode 1 is for reading; format -2 is the system's default encoding.
        Public Function OpenAsTextStream(Optional IOMode As Integer = 1, Optional Format As Integer = 0) As TextStream
            Return New TextStream With {.Content = System.IO.File.ReadAllText(Path, If(Format = -1, Text.Encoding.Unicode, Text.Encoding.Default))}
        End Function
    End Class

    Public Class TextStream
        Friend Content As String
        Public Function ReadAll() As String
            Return Content
        End Function
        Public Sub Close()
        End Sub
    End Class

End Namespace

Namespace IWshRuntimeLibrary

    <ProgId("WScript.Shell")>
    Public Class WshShell
        ' Nothing is started on this machine: the command is written to the error output.
        Public Function Run(Command As String, Optional WindowStyle As Object = Nothing, Optional WaitOnReturn As Object = Nothing) As Integer
            Console.Error.WriteLine("WScript.Shell.Run (não executado neste computador): " & Command)
            Return 0
        End Function
    End Class

End Namespace

Namespace SMS_COMAPILib

    ' The SMS gateway: there is none on this machine, so every request answers with an error text.
    Public Class SMS
        Private Const NoGateway = "ERR: 001, sem gateway de SMS neste computador"
        Public Property smsFROM As String = ""
        Public Function Authenticate(api_id As String, user As String, password As String, Optional useSSL As Boolean = False) As String
            Return NoGateway
        End Function
        Public Function SendMsg(useSSL As Boolean, text As String, [to] As String) As String
            Return NoGateway
        End Function
        Public Function GetMsgCharge(useSSL As Boolean, apiMsgId As String) As String
            Return NoGateway
        End Function
        Public Function QueryBalance() As Double
            Return 0
        End Function
        Public Function QueryCoverage(msisdn As String) As String
            Return NoGateway
        End Function
    End Class

End Namespace

Namespace ADOX

    Public Enum DataTypeEnum
        adDouble = 5
        adWChar = 130
        adLongVarWChar = 203
        adLongVarBinary = 205
    End Enum

    Public Enum KeyTypeEnum
        adKeyPrimary = 1
    End Enum

    <ProgId("ADOX.Catalog")>
    Public Class Catalog
        Public Property ActiveConnection As Object
        Public ReadOnly Property Tables As New Tables
        ' Jet (.mdb) databases need Microsoft's Jet engine, which this machine does not have.
        Public Function Create(ConnectString As String) As Object
            Throw New NotSupportedException("Não é possível criar bases de dados Jet (.mdb) neste computador: " & ConnectString)
        End Function
    End Class

    Public Class Tables
        Inherits List(Of Table)
        Public Overloads Sub Append(Item As Object)
            Add(CType(Item, Table))
        End Sub
    End Class

    Public Class Table
        Public Property Name As String
        Public ReadOnly Property Columns As New Columns
        Public ReadOnly Property Keys As New Keys
    End Class

    Public Class Columns
        Inherits List(Of Tuple(Of String, DataTypeEnum, Integer))
        Public Overloads Sub Append(Item As String, Optional Type As DataTypeEnum = DataTypeEnum.adWChar, Optional DefinedSize As Integer = 0)
            Add(Tuple.Create(Item, Type, DefinedSize))
        End Sub
    End Class

    Public Class Keys
        Inherits List(Of Tuple(Of String, KeyTypeEnum, String))
        Public Overloads Sub Append(Item As String, Optional Type As KeyTypeEnum = KeyTypeEnum.adKeyPrimary, Optional Column As Object = Nothing)
            Add(Tuple.Create(Item, Type, CStr(Column)))
        End Sub
    End Class

End Namespace

Namespace ADODB

    <ProgId("ADODB.Connection")>
    Public Class Connection
        Public Sub Open(Optional ConnectionString As String = "")
            Throw New NotSupportedException("Não é possível abrir bases de dados Jet (.mdb) neste computador: " & ConnectionString)
        End Sub
        Public Sub Close()
        End Sub
    End Class

End Namespace

Namespace MSDATASRC

    Public Interface DataSource
    End Interface

End Namespace

Namespace Microsoft.Office.Interop.Word

    ' Word, made by CreateObject("Word.Application"): a host that keeps the documents the program adds; it shows
    ' nothing and saves nothing.
    <ProgId("Word.Application")>
    Public Class ApplicationClass
        Public Property Visible As Boolean
        Public ReadOnly Property Documents As New DocumentList

        Public Class DocumentList
            Inherits List(Of Doc)
            Public Shadows Function Add() As Doc
                Dim d As New Doc : MyBase.Add(d) : Return d
            End Function
        End Class

        Public Class Doc
            Public Property Content As String = ""
        End Class
    End Class

End Namespace
