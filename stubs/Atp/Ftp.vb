' Stand-in for the Atp FTP client (Ftp, FtpFileInfo, FileTransferType). It hands each command on to the framework's
' FtpWebRequest. It holds only what TouchFNB uses; it is not the vendor's library.
Namespace Atp.IO
    Public Enum FileTransferType
        Ascii
        Binary
    End Enum
End Namespace

Namespace Atp.Net

    Public Class FtpFileInfo
        Public Property Name As String
        Public Property FullName As String
    End Class

    Public Class Ftp
        Inherits Component

        Private mHost As String
        Private mPort As Integer = 21
        Private mCredentials As NetworkCredential

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property MaxDownloadSpeed As Integer
        Public Property MaxUploadSpeed As Integer
        Public Property Passive As Boolean = True
        Public Property Timeout As Integer = 60000
        Public Property KeepAliveDuringTransfer As Boolean
        Public Property KeepAliveInterval As Integer
        Public Property TransferType As Atp.IO.FileTransferType = Atp.IO.FileTransferType.Binary
        Public Property Encoding As Text.Encoding = Text.Encoding.UTF8
        Public Property UseUtf8 As Boolean
        Public Property SynchronizingObject As ISynchronizeInvoke

        ''' <summary>Checks that the server answers on the given port; each later command opens its own request.</summary>
        Public Sub Connect(host As String, port As Integer)
            Using tcp As New Sockets.TcpClient()
                If Not tcp.ConnectAsync(host, port).Wait(If(Timeout > 0, Timeout, -1)) Then Throw New WebException("Timed out connecting to " & host)
            End Using
            mHost = host
            mPort = port
        End Sub

        ''' <summary>Logs in: the server must accept the user for a first command.</summary>
        Public Sub Authenticate(userName As String, password As String)
            mCredentials = New NetworkCredential(userName, password)
            Using response = Request("/", WebRequestMethods.Ftp.PrintWorkingDirectory).GetResponse()
            End Using
        End Sub

        ''' <summary>The names in a folder of the server, each with its full path.</summary>
        Public Function ListDirectory(path As String) As List(Of FtpFileInfo)
            Dim result As New List(Of FtpFileInfo)
            Using response = Request(path, WebRequestMethods.Ftp.ListDirectory).GetResponse(),
                  reader As New StreamReader(response.GetResponseStream(), If(UseUtf8, Text.Encoding.UTF8, Encoding))
                Dim line = reader.ReadLine()
                While line IsNot Nothing
                    If line.Trim() <> "" Then
                        Dim name = line.Trim().TrimEnd("/"c)
                        name = name.Substring(name.LastIndexOf("/"c) + 1)
                        result.Add(New FtpFileInfo With {.Name = name, .FullName = path.TrimEnd("/"c) & "/" & name})
                    End If
                    line = reader.ReadLine()
                End While
            End Using
            Return result
        End Function

        Private Function Request(path As String, method As String) As FtpWebRequest
            If mHost Is Nothing Then Throw New InvalidOperationException("Not connected.")
            Dim uri As New UriBuilder("ftp", mHost, mPort, If(path.StartsWith("/"), path, "/" & path))
            Dim req = CType(WebRequest.Create(uri.Uri), FtpWebRequest)
            req.Method = method
            req.Credentials = mCredentials
            req.UsePassive = Passive
            req.UseBinary = TransferType = Atp.IO.FileTransferType.Binary
            req.KeepAlive = False
            req.Timeout = Timeout
            Return req
        End Function
    End Class

End Namespace
