''' <summary>
''' Connects to an FTP server when constructed and searches /VersionUpgrade/TouchPOS for the path of
''' one specific program build. The constructor sets the transfer options and connection details
''' first, then connects and authenticates. FindVersionPath uses that open client, and Dispose
''' releases it once searching is done.
''' </summary>
Public Class SmartUISwitchHelper
    Implements IDisposable

    ''' <summary>
    ''' One client serves the constructor, FindVersionPath and Dispose for the whole life of the
    ''' object.
    ''' </summary>
    Dim client As New Atp.Net.Ftp
    Dim FSmartFtpConnectionInfo As SmartFtpConnectionInfo

    Public Sub New()
        ' This must run before Connect, because Connect reads the address, port and login from
        ' FSmartFtpConnectionInfo, which is set here.
        DoInitializeFtpLoginInfo()


        Try
            client.Connect(FSmartFtpConnectionInfo.FtpServerAddress, FSmartFtpConnectionInfo.FtpServerPort)
            client.Authenticate(FSmartFtpConnectionInfo.FtpServerUserName, FSmartFtpConnectionInfo.FtpServerPassword)
        Catch ex As Exception
            FuncLib.CatchError(51009, "Connection Error", "Unable to Establish Connection to the Download File.", "")
        End Try
    End Sub
    Private Sub DoInitializeFtpLoginInfo()
        client.MaxDownloadSpeed = 0
        client.MaxUploadSpeed = 0
        client.Passive = True
        client.Timeout = 60000
        client.KeepAliveDuringTransfer = False
        client.KeepAliveInterval = 600

        client.TransferType = Atp.IO.FileTransferType.Binary
        client.Encoding = System.Text.Encoding.UTF8
        client.UseUtf8 = True

        FSmartFtpConnectionInfo = New SmartFtpConnectionInfo
        With FSmartFtpConnectionInfo
            .FtpServerAddress = "ftp.eldenix.example"
            .FtpServerPort = 21
            .FtpServerUserName = "ftp-user"
            .FtpServerPassword = "<FTP_PASSWORD>"
        End With
    End Sub
    Public Function FindVersionPath() As String
        Dim FoundVersionPath As String
        Dim vStoreDirectory As String = String.Empty

        vStoreDirectory = "/VersionUpgrade/TouchPOS"

        Try
            For Each fileInfo As Atp.Net.FtpFileInfo In client.ListDirectory(vStoreDirectory)
                ' Each entry name must contain a "-" followed by a decimal. A name without one
                ' throws, and the Catch turns that into a message box and an empty result.
                Dim vAppVersion As Decimal = Convert.ToDecimal(fileInfo.Name.Split("-"c)(1))

                If vAppVersion = Convert.ToDecimal("2025.1") Then
                    Dim vBuildID As Integer = 0

                    For Each fileInfo2 As Atp.Net.FtpFileInfo In client.ListDirectory(fileInfo.FullName)
                        Dim vVersionFullName As String = fileInfo2.FullName
                        ' The build number is the text after the first "-", then after the next
                        ' "/", with "Build " removed, so "...-2025.1/Build 0003" yields 3. The
                        ' "0003" below also converts to 3, so "Build 3" matches too.
                        vBuildID = Convert.ToInt32(vVersionFullName.Split("-"c)(1).Split("/"c)(1).Replace("Build ", String.Empty))

                        If vBuildID = "0003" Then
                            FoundVersionPath = vVersionFullName
                            Return FoundVersionPath
                        End If
                    Next

                    ' Only the first directory with the matching version is searched; if none of
                    ' its builds match, the result is an empty string.
                    Exit For
                End If
            Next
            FoundVersionPath = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Find Matched Program Version in FTP", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FoundVersionPath = ""
        End Try
        Return FoundVersionPath
    End Function

    ''' <summary>
    ''' Closes the FTP connection and releases its resources.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        client.Dispose()
    End Sub
End Class
