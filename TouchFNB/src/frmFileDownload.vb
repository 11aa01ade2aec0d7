Imports System.IO
Imports System.IO.Compression
Imports System.Net

''' <summary>
''' Downloads one file from the head-office FTP server (SysSetting Down* host and login) into the
''' program folder, showing its progress; a .zip is then unpacked beside the program. The last two
''' arguments are kept as the callers pass them.
''' </summary>
Public Class frmFileDownload
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is a path on sDownHost. Leading slashes are trimmed when the URI is built.
    ''' </summary>
    Private ReadOnly FRemoteFile As String
    Private ReadOnly FLocalFile As String
    Public ReadOnly Mode As String
    Public ReadOnly Options As String

    Friend WithEvents lblStatus As New Label
    Friend WithEvents pbDownload As New ProgressBar

    Public Sub New(ByVal sRemoteFile As String, ByVal sLocalFile As String, ByVal sMode As String, ByVal sOptions As String)
        FRemoteFile = sRemoteFile
        FLocalFile = sLocalFile
        Mode = sMode
        Options = sOptions
        lblStatus.SetBounds(12, 12, 420, 24)
        lblStatus.Text = "Downloading " & Path.GetFileName(sLocalFile) & "..."
        pbDownload.SetBounds(12, 42, 420, 24)
        Me.Controls.AddRange({lblStatus, pbDownload})
        Me.ClientSize = New Size(444, 80)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        ' With no control box the user cannot close the form, so it closes only at the end of
        ' Shown.
        Me.ControlBox = False
        Me.Name = "frmFileDownload"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Download"
    End Sub

    Private Sub frmFileDownload_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Refresh paints the label and bar before the blocking FTP work starts on the UI thread.
        Me.Refresh()
        Try
            Dim sUri As String = "ftp://" & DefaultSetting.sDownHost & "/" & FRemoteFile.TrimStart("/"c)
            Dim request As FtpWebRequest = CType(WebRequest.Create(sUri), FtpWebRequest)
            request.Credentials = New NetworkCredential(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword)
            ' The first request only asks for the size used by the bar. A FtpWebRequest serves one
            ' call, so a new one is created for the download.
            request.Method = WebRequestMethods.Ftp.GetFileSize
            Dim lSize As Long
            Using response As FtpWebResponse = CType(request.GetResponse(), FtpWebResponse)
                lSize = response.ContentLength
            End Using

            request = CType(WebRequest.Create(sUri), FtpWebRequest)
            request.Credentials = New NetworkCredential(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword)
            request.Method = WebRequestMethods.Ftp.DownloadFile
            Using response As FtpWebResponse = CType(request.GetResponse(), FtpWebResponse),
                  source As Stream = response.GetResponseStream(),
                  target As New FileStream(FLocalFile, FileMode.Create)
                ' VB sizes arrays by upper bound, so this buffer holds 65536 bytes.
                Dim buffer(65535) As Byte
                Dim lDone As Long = 0
                Dim iRead As Integer = source.Read(buffer, 0, buffer.Length)
                While iRead > 0
                    target.Write(buffer, 0, iRead)
                    lDone += iRead
                    ' With 32768 of 65536 bytes done, integer division gives 50. Math.Min caps the
                    ' bar at 100 if more arrives than reported. If the size is 0 or unknown, the
                    ' bar stays still.
                    If lSize > 0 Then pbDownload.Value = CInt(Math.Min(100, lDone * 100 \ lSize))
                    ' DoEvents lets the bar repaint while this loop holds the UI thread.
                    Application.DoEvents()
                    iRead = source.Read(buffer, 0, buffer.Length)
                End While
            End Using

            ' ToLower lets ".ZIP" unpack as well.
            If Path.GetExtension(FLocalFile).ToLower = ".zip" Then
                lblStatus.Text = "Extracting " & Path.GetFileName(FLocalFile) & "..."
                Me.Refresh()
                Using archive As ZipArchive = ZipFile.OpenRead(FLocalFile)
                    For Each entry As ZipArchiveEntry In archive.Entries
                        ' Entries unpack relative to the program folder, not to the folder of
                        ' FLocalFile.
                        Dim sTarget As String = Path.Combine(Application.StartupPath, entry.FullName)
                        ' An empty Name marks a folder entry, whose FullName ends in a slash.
                        If entry.Name = "" Then
                            Directory.CreateDirectory(sTarget)
                        Else
                            Directory.CreateDirectory(Path.GetDirectoryName(sTarget))
                            ' Overwrite True replaces existing files beside the program.
                            entry.ExtractToFile(sTarget, True)
                        End If
                    Next
                End Using
                ' The archive is deleted only after every entry unpacks. If extraction throws, the
                ' catch runs and the zip stays.
                File.Delete(FLocalFile)
            End If
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            ' Any failure in connecting, sizing, writing or extracting ends here with Abort.
            CatchError(51010, "Fail to download " & FRemoteFile, ex.Message)
            Me.DialogResult = DialogResult.Abort
        End Try
        ' Close runs on both paths, so the caller sees OK or Abort.
        Me.Close()
    End Sub

End Class
