' Stand-in for Rebex FTP (Rebex.Net.Ftp): hands every transfer on to the FluentFTP package, so the
' program really connects, sends, fetches, lists and deletes files. The servers the code names are fixed outside
' addresses: the setting FTP_HOST (this machine when unset) takes their place.
Imports FluentFTP

Namespace Rebex.Net

    Public Enum FtpTransferType
        Ascii = 0
        Binary = 1
    End Enum

    ' Explicit: the client asks for TLS (AUTH TLS) on the control connection before the login, and the data
    ' connections are encrypted too; Implicit: TLS from the first byte (port 990).
    Public Enum SslMode
        None = 0
        Implicit = 1
        Explicit = 2
    End Enum

    Public Class FtpTransferProgressChangedEventArgs
        Inherits EventArgs
        Public Property BytesTransferred As Long
    End Class

    Public Class FtpItem
        Public Property Name As String
        Public Property Length As Long
        Public Property Modified As Date
    End Class

    Public Class FtpItemCollection
        Inherits List(Of FtpItem)
    End Class

    Public Class Ftp
        Private client As FtpClient
        Private host As String, port As Integer, security As SslMode
        Public Property Timeout As Integer = 60000
        Public Property Passive As Boolean = True
        Public Property TransferType As FtpTransferType = FtpTransferType.Binary
        Public Event TransferProgressChanged As EventHandler(Of FtpTransferProgressChangedEventArgs)

        ' The connection is made by Login, when the credentials are known; its server certificate must be valid
        ' for FTP_HOST's name.
        Public Sub Connect(serverName As String, Optional serverPort As Integer = 21, Optional security As SslMode = SslMode.None)
            host = If(Environment.GetEnvironmentVariable("FTP_HOST"), "127.0.0.1") : port = serverPort : Me.security = security
        End Sub

        Public Sub Login(userName As String, password As String)
            client = New FtpClient(host, userName, password, port)
            client.Config.ConnectTimeout = Timeout
            client.Config.EncryptionMode = If(security = SslMode.Explicit, FtpEncryptionMode.Explicit, If(security = SslMode.Implicit, FtpEncryptionMode.Implicit, FtpEncryptionMode.None))
            client.Connect()
        End Sub

        Private Function Ready() As FtpClient
            client.Config.ReadTimeout = Timeout
            client.Config.DataConnectionConnectTimeout = Timeout
            client.Config.DataConnectionReadTimeout = Timeout
            client.Config.DataConnectionType = If(Passive, FtpDataConnectionType.AutoPassive, FtpDataConnectionType.AutoActive)
            Dim dt = If(TransferType = FtpTransferType.Binary, FtpDataType.Binary, FtpDataType.ASCII)
            client.Config.UploadDataType = dt : client.Config.DownloadDataType = dt
            Return client
        End Function

        Private Sub Progress(p As FtpProgress)
            RaiseEvent TransferProgressChanged(Me, New FtpTransferProgressChangedEventArgs With {.BytesTransferred = p.TransferredBytes})
        End Sub

        ' Returns the number of bytes sent.
        Public Function PutFile(localPath As String, remotePath As String) As Long
            Dim st = Ready().UploadFile(localPath, remotePath, FtpRemoteExists.Overwrite, False, FtpVerify.None, AddressOf Progress)
            If st = FtpStatus.Failed Then Throw New IO.IOException("FTP: falhou o envio de " & localPath)
            Return New IO.FileInfo(localPath).Length
        End Function

        ' Returns the number of bytes received.
        Public Function GetFile(remotePath As String, localPath As String) As Long
            Dim st = Ready().DownloadFile(localPath, remotePath, FtpLocalExists.Overwrite, FtpVerify.None, AddressOf Progress)
            If st = FtpStatus.Failed Then Throw New IO.IOException("FTP: falhou a receção de " & remotePath)
            Return New IO.FileInfo(localPath).Length
        End Function

        Public Sub DeleteFile(remotePath As String)
            Ready().DeleteFile(remotePath)
        End Sub

        Public Sub ChangeDirectory(remotePath As String)
            Ready().SetWorkingDirectory(remotePath)
        End Sub

        Public Function GetList() As FtpItemCollection
            Dim l As New FtpItemCollection
            For Each i In Ready().GetListing()
                l.Add(New FtpItem With {.Name = i.Name, .Length = i.Size, .Modified = i.Modified})
            Next
            Return l
        End Function

        Public Sub Disconnect()
            If client IsNot Nothing AndAlso client.IsConnected Then client.Disconnect()
        End Sub

        Public Sub Dispose()
            Disconnect()
        End Sub
    End Class

End Namespace
