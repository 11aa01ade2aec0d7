' Stand-in for the MailBee SMTP and MIME classes (Smtp, SmtpServer, MailMessage and their helpers). It hands the
' message on to System.Net.Mail, so a mail is really sent to the SMTP server named. It holds only what TouchFNB
' uses; it is not the vendor's library.
Imports System.Net.Mail
Imports System.Net.Sockets
Imports System.Text.RegularExpressions

Namespace MailBee
    Public Class [Global]
        ''' <summary>
        ''' This stub stores the key but never checks it, while MailBee itself refuses to work
        ''' without a valid license key.
        ''' </summary>
        Public Shared Property LicenseKey As String
    End Class
End Namespace

Namespace MailBee.Security
    Public Enum SslStartupMode
        Manual
        OnConnect
        UseStartTls
        UseStartTlsIfSupported
    End Enum

    Public Enum SecurityProtocol
        Auto
        Tls1
        Tls11
        Tls12
    End Enum
End Namespace

Namespace MailBee.Mime

    ''' <summary>One address, or a list of them, read from and written as text such as "Name &lt;a@b.c&gt;".</summary>
    Public Class EmailAddressCollection
        Public Property AsString As String = ""

        ''' <summary>The addresses in AsString; the display name before the first '&lt;' goes with the first one.</summary>
        Friend Function ToMailAddresses() As List(Of MailAddress)
            Dim result As New List(Of MailAddress)
            Dim text = If(AsString, "")
            ' Only the first address gets a display name, taken from the text before the first
            ' '<', so names given for later addresses in a list are dropped. MailBee keeps each
            ' address's own name.
            Dim name = If(text.Contains("<"), text.Substring(0, text.IndexOf("<"c)).Trim().Trim(""""c), "")
            For Each m As Match In Regex.Matches(text, "[^\s<>,;""]+@[^\s<>,;""]+")
                result.Add(If(result.Count = 0 AndAlso name <> "", New MailAddress(m.Value, name), New MailAddress(m.Value)))
            Next
            Return result
        End Function
    End Class

    Public Class HeaderCollection
        Inherits List(Of KeyValuePair(Of String, String))

        Public Overloads Sub Add(name As String, value As String, Optional replaceIfExists As Boolean = False)
            If replaceIfExists Then RemoveAll(Function(h) String.Equals(h.Key, name, StringComparison.OrdinalIgnoreCase))
            Add(New KeyValuePair(Of String, String)(name, value))
        End Sub
    End Class

    Public Class NewAttachmentOptions
    End Class

    Public Class Attachment
        Public Property Data As Byte()
        Public Property Filename As String
        Public Property ContentID As String
        Public Property ContentType As String
        Public Property Headers As HeaderCollection
    End Class

    Public Class AttachmentCollection
        Inherits List(Of Attachment)

        Public Overloads Sub Add(data As Byte(), filenameToShow As String, contentId As String)
            Add(New Attachment With {.Data = data, .Filename = filenameToShow, .ContentID = contentId})
        End Sub

        Public Overloads Sub Add(stream As Stream, filenameToShow As String, contentId As String)
            Add(ReadAll(stream), filenameToShow, contentId)
        End Sub

        Public Overloads Sub Add(stream As Stream, filenameToShow As String, contentId As String, contentType As String,
                                 headers As HeaderCollection, options As NewAttachmentOptions)
            ' This stub ignores options, and ToNetMessage never copies the stored Headers into the
            ' sent mail. MailBee writes such headers into the message.
            Add(New Attachment With {.Data = ReadAll(stream), .Filename = filenameToShow, .ContentID = contentId,
                                     .ContentType = contentType, .Headers = headers})
        End Sub

        Private Shared Function ReadAll(stream As Stream) As Byte()
            Using copy As New MemoryStream
                If stream.CanSeek Then stream.Position = 0
                stream.CopyTo(copy)
                Return copy.ToArray()
            End Using
        End Function
    End Class

    Public Class MailMessage
        Public ReadOnly Property From As New EmailAddressCollection
        Public ReadOnly Property [To] As New EmailAddressCollection
        Public Property Subject As String = ""
        Public Property BodyPlainText As String = ""
        Public Property BodyHtmlText As String = ""
        Public ReadOnly Property Attachments As New AttachmentCollection

        ''' <summary>The same message for System.Net.Mail.</summary>
        Friend Function ToNetMessage() As System.Net.Mail.MailMessage
            Dim msg As New System.Net.Mail.MailMessage()
            Dim senders = From.ToMailAddresses()
            If senders.Count > 0 Then msg.From = senders(0)
            For Each address In [To].ToMailAddresses()
                msg.To.Add(address)
            Next
            msg.Subject = If(Subject, "")
            If Not String.IsNullOrEmpty(BodyHtmlText) Then
                msg.Body = BodyHtmlText
                msg.IsBodyHtml = True
                If Not String.IsNullOrEmpty(BodyPlainText) Then
                    msg.AlternateViews.Add(AlternateView.CreateAlternateViewFromString(BodyPlainText, Nothing, "text/plain"))
                End If
            Else
                msg.Body = If(BodyPlainText, "")
            End If
            For Each item In Attachments
                Dim part As New System.Net.Mail.Attachment(New MemoryStream(item.Data), item.Filename)
                If Not String.IsNullOrEmpty(item.ContentType) Then part.ContentType = New Net.Mime.ContentType(item.ContentType) With {.Name = item.Filename}
                If Not String.IsNullOrEmpty(item.ContentID) Then
                    part.ContentId = item.ContentID
                    part.ContentDisposition.Inline = True
                End If
                msg.Attachments.Add(part)
            Next
            Return msg
        End Function
    End Class

End Namespace

Namespace MailBee.SmtpMail

    Public Class SmtpServer
        Public Property Name As String
        Public Property Port As Integer = 25
        Public Property AccountName As String
        Public Property Password As String
        ''' <summary>Milliseconds.</summary>
        Public Property Timeout As Integer = 100000
        Public Property SslMode As MailBee.Security.SslStartupMode = MailBee.Security.SslStartupMode.Manual
        Public Property SslProtocol As MailBee.Security.SecurityProtocol
        Public Property MaxConnectionCount As Integer
        Public Property PauseInterval As Integer
        Public Property MaxSendPerSessionCount As Integer
    End Class

    Public Class SmtpServerCollection
        Inherits List(Of SmtpServer)

        Public Overloads Function Add(serverName As String, accountName As String, password As String) As SmtpServer
            Dim server As New SmtpServer With {.Name = serverName, .AccountName = accountName, .Password = password}
            Add(server)
            Return server
        End Function

        ''' <summary>
        ''' This stub ignores priority, and Send only ever uses the first server in the list.
        ''' MailBee falls back to the other servers when one fails.
        ''' </summary>
        Public Overloads Function Add(serverName As String, port As Integer, priority As Integer) As SmtpServer
            Dim server As New SmtpServer With {.Name = serverName, .Port = port}
            Add(server)
            Return server
        End Function
    End Class

    Public Class Logger
        Public Property Enabled As Boolean
        Public Property Filename As String

        Friend Sub WriteLine(text As String)
            If Enabled AndAlso Not String.IsNullOrEmpty(Filename) Then File.AppendAllText(Filename, DateTime.Now.ToString("HH:mm:ss") & " " & text & Environment.NewLine)
        End Sub
    End Class

    Public Class Smtp
        Public Property Message As New MailBee.Mime.MailMessage
        Public ReadOnly Property SmtpServers As New SmtpServerCollection
        Public ReadOnly Property Log As New Logger
        Public Property MaxThreadCount As Integer

        ''' <summary>Sends the message through the first server in SmtpServers; True when the server took it.</summary>
        Public Function Send() As Boolean
            If SmtpServers.Count = 0 Then Throw New InvalidOperationException("No SMTP server is set.")
            Dim server = SmtpServers(0)
            Using msg = Message.ToNetMessage()
                Using client As New SmtpClient(server.Name, server.Port)
                    client.Timeout = If(server.Timeout > 0, server.Timeout, 100000)
                    ' OnConnect is mapped to STARTTLS because SmtpClient cannot open an implicitly
                    ' encrypted connection, whereas MailBee starts TLS as soon as it connects in
                    ' that mode. SslProtocol, MaxThreadCount and the server's connection, pause
                    ' and per-session limits are never read.
                    client.EnableSsl = UseStartTls(server)
                    If Not String.IsNullOrEmpty(server.AccountName) Then client.Credentials = New Net.NetworkCredential(server.AccountName, server.Password)
                    Try
                        client.Send(msg)
                        ' The log gets one line per send, whereas MailBee's log records the SMTP
                        ' session itself.
                        Log.WriteLine(String.Format("Sent to {0}:{1}", server.Name, server.Port))
                    Catch ex As Exception
                        Log.WriteLine(String.Format("Sending to {0}:{1} failed: {2}", server.Name, server.Port, ex.Message))
                        Throw
                    End Try
                End Using
            End Using
            Return True
        End Function

        ''' <summary>STARTTLS is used when the mode asks for it, or, in the "if supported" mode, when the server offers it.</summary>
        Private Shared Function UseStartTls(server As SmtpServer) As Boolean
            Select Case server.SslMode
                Case MailBee.Security.SslStartupMode.UseStartTls, MailBee.Security.SslStartupMode.OnConnect
                    Return True
                Case MailBee.Security.SslStartupMode.UseStartTlsIfSupported
                    Return OffersStartTls(server)
                Case Else
                    Return False
            End Select
        End Function

        ''' <summary>Asks the server with EHLO whether it offers STARTTLS.</summary>
        Private Shared Function OffersStartTls(server As SmtpServer) As Boolean
            Try
                Using tcp As New TcpClient(server.Name, server.Port)
                    tcp.ReceiveTimeout = If(server.Timeout > 0, server.Timeout, 100000)
                    Dim stream = tcp.GetStream()
                    Dim reader As New StreamReader(stream, Text.Encoding.ASCII)
                    Dim writer As New StreamWriter(stream, Text.Encoding.ASCII) With {.NewLine = vbCrLf, .AutoFlush = True}
                    Dim line = reader.ReadLine()
                    While line IsNot Nothing AndAlso line.Length > 3 AndAlso line(3) = "-"c
                        line = reader.ReadLine()
                    End While
                    writer.WriteLine("EHLO " & Net.Dns.GetHostName())
                    Dim offers = False
                    Do
                        line = reader.ReadLine()
                        If line Is Nothing Then Exit Do
                        If line.Length > 4 AndAlso line.Substring(4).Trim().Equals("STARTTLS", StringComparison.OrdinalIgnoreCase) Then offers = True
                    Loop While line.Length > 3 AndAlso line(3) = "-"c
                    writer.WriteLine("QUIT")
                    Return offers
                End Using
            Catch ex As SocketException
                Return False
            Catch ex As IOException
                Return False
            End Try
        End Function
    End Class

End Namespace
