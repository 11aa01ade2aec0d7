' Builds and sends e-receipt emails through the MailBee SMTP component. Each Send method creates a
' fresh Smtp and configures its server from the MailBeeEmailSetting given to the constructor.
' SetupMailMessage then sets sender, recipient, subject and body and runs placeholder merging, and
' only after that are attachments added and Send called. Logging to a daily file is applied only
' by the byte-attachment send, and only when the MailBeeIsLog app setting is "true" or "y".
Imports MailBee
Imports MailBee.Enums
Imports MailBee.SmtpMail
Imports MailBee.Mime
Imports System.IO
Imports System.Configuration

Public Class MailBeeEmailManager

    Private _EmailSetting As MailBeeEmailSetting
    Private _mailMerger As MailBeeMailTextMerger
    Public Property IsLogEnabled As Boolean = False

    Public Sub New(ByVal setting As MailBeeEmailSetting)

        ' ServicePointManager is process-wide, so constructing a manager changes the allowed TLS
        ' versions for every .NET network call in the application.
        Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls Or Net.SecurityProtocolType.Tls11 Or Net.SecurityProtocolType.Tls12

        MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"

        _EmailSetting = setting

        ' Refreshing first lets edits to the config file take effect at the next construction; a
        ' missing or blank value counts as disabled, and the comparison ignores case.
        ConfigurationManager.RefreshSection("appSettings")
        Dim loggerFlag = ConfigurationManager.AppSettings("MailBeeIsLog")
        If String.IsNullOrWhiteSpace(loggerFlag) Then loggerFlag = String.Empty
        Me.IsLogEnabled = loggerFlag.ToLower = "true" Or loggerFlag.ToLower = "y"

    End Sub

    Public Sub New(ByVal setting As MailBeeEmailSetting, ByVal mailMerger As MailBeeMailTextMerger)
        ' Use this overload for sending: both body modes in SetupMailMessage pass _mailMerger to
        ' DoMailMergeWithMailMerger, which calls it directly.
        Me.New(setting)
        _mailMerger = mailMerger
    End Sub

#Region " MailBee Email Setup "

    Public Function SendEReceiptMail(ByVal messageInfo As AcPOSEReceiptEmailMessage, ByVal EmailReceipient As EmailRecipient) As Boolean
        Dim mailer As Smtp = New Smtp

        SetupMailServer(mailer)

        mailer = SetupMailMessage(mailer, messageInfo, EmailReceipient)

        Return mailer.Send()
    End Function

    Public Function Send_EReceiptMail_WithStreamAttachment(ByVal messageInfo As AcPOSEReceiptEmailMessage, ByVal emailReceipient As EmailRecipient, ByVal streamAttachment As Stream) As Boolean
        Dim mailer As Smtp = New Smtp
        mailer = New Smtp

        SetupMailServer(mailer)

        mailer = SetupMailMessage(mailer, messageInfo, emailReceipient)

        ' Every stream attachment gets this fixed name, whatever the document.
        Dim fileName = "_Receipt.pdf"
        mailer.Message.Attachments.Add(streamAttachment, fileName, "")

        Return mailer.Send()
    End Function

    Public Function Send_EReceiptMail_WithByteAttachment(ByVal messageInfo As AcPOSEReceiptEmailMessage, ByVal emailReceipient As EmailRecipient,
                                                         ByVal attachmentName As String, ByVal byteAttachment As Byte()) As Boolean
        Dim mailer As Smtp = New Smtp
        SetupMailServer(mailer)
        mailer = SetupMailMessage(mailer, messageInfo, emailReceipient)

        mailer.Message.Attachments.Add(byteAttachment, attachmentName, "")

        ' Logging is switched on after the message is complete and before Send, so the send itself
        ' is recorded.
        If Me.IsLogEnabled Then SetLoggerProperties(mailer)

        Return mailer.Send()
    End Function

    Private Function SetupMailMessage(ByVal mailer As Smtp, ByVal messageInfo As AcPOSEReceiptEmailMessage, ByVal EmailReceipient As EmailRecipient) As Smtp
        ' Produces "Name <address>" from the company settings; for example, name Shop and address
        ' x give "Shop <x>".
        Dim senderAddress = String.Format("{0} <{1}>", _EmailSetting.CompanyEmailName, _EmailSetting.CompanyEmailAddress)

        mailer.Message.From.AsString = senderAddress
        mailer.Message.To.AsString = EmailReceipient.EmailWithName
        mailer.Message.Subject = messageInfo.EmailSubject

        ' The mode must equal the enum name PLAIN exactly; any other value, including lowercase or
        ' empty, takes the HTML path.
        Select Case messageInfo.EmailMessageBodyMode
            Case SystemEmailMessageBodyMode.PLAIN.ToString
                mailer.Message.BodyPlainText = messageInfo.EmailMessageBodyPlainText

                mailer.Message = DoMailMergeWithMailMerger(mailer, _mailMerger)

            Case Else  '//SystemEmailMessageBodyMode.HTML.ToString
                Dim helper As New MailBeeHtmlEmbeddedImageHelper
                ' The helper replaces the HTML body and adds embedded images as attachments, so
                ' they come before any receipt attachment the caller adds.
                mailer = helper.SetHtmlMessageWithEmbeddedImage(mailer, messageInfo.EmailSubject,
                                                                _EmailSetting.CompanyEmailAddress,
                                                                 EmailReceipient.EmailWithName,
                                                                 messageInfo.EmailMessageBodyHTML)
                ' Merging runs after the body is set so placeholders in the body and subject are
                ' replaced; the returned message is the same object, so the assignment keeps it.
                mailer.Message = DoMailMergeWithMailMerger(mailer, _mailMerger)

        End Select

        Return mailer
    End Function

    Private Sub SetupMailServer(ByVal mailer As Smtp)
        Dim server = _EmailSetting.OutgoingMailServerSMTP
        Dim port = _EmailSetting.OutgoingMailServerPort

        Dim smtpServer As SmtpServer = Nothing

        If (_EmailSetting.IsEnableAuthentication) Then
            Dim userName = _EmailSetting.LoginUserName
            Dim password = _EmailSetting.LoginPassword_Decrypted
            smtpServer = mailer.SmtpServers.Add(server, userName, password)
            smtpServer.Port = port
        Else
            smtpServer = mailer.SmtpServers.Add(server, port, 1)
        End If
        '//bcZ most of the case setting is in Millisecond So add '1000' 
        smtpServer.Timeout = _EmailSetting.MailServerTimeoutSeconds

        If _EmailSetting.IsEnableSSL Then
            smtpServer.SslMode = MailBee.Security.SslStartupMode.UseStartTls
        End If
        ' With SSL enabled, STARTTLS is required, and the send fails if the server does not
        ' offer it.
        smtpServer.SslProtocol = MailBee.Security.SecurityProtocol.Auto

        ' Connection, pacing and per-session limits are fixed in code rather than taken from
        ' MailBeeEmailSetting.
        smtpServer.MaxConnectionCount = -1
        smtpServer.PauseInterval = 1000
        smtpServer.MaxSendPerSessionCount = 50

        mailer.MaxThreadCount = 20

        ' Add already registered the server; clearing and re-adding leaves this configured entry
        ' as the only one in the list.
        mailer.SmtpServers.Clear()
        mailer.SmtpServers.Add(smtpServer)

    End Sub

    Private Function SetLoggerProperties(ByVal mailer As Smtp) As Smtp
        mailer.Log.Enabled = True

        Dim currentLocalTime = DateTime.Now
        ' Month and day are not zero-padded, and the name changes with the local calendar day,
        ' giving one log file per day.
        Dim mailbeeLogFileName = String.Format("{0}-{1}-{2}_MailBeeLog.txt", currentLocalTime.Year.ToString, currentLocalTime.Month.ToString, currentLocalTime.Day.ToString)
        Dim logFolderFullPath = String.Concat(Application.StartupPath, "\MailBeeLog\")
        Dim logFileFUllPath = logFolderFullPath & mailbeeLogFileName

        If Not (System.IO.File.Exists(logFileFUllPath)) Then
            Directory.CreateDirectory(logFolderFullPath)
            ' Disposing the stream returned by File.Create releases the handle so the logger can
            ' open the file.
            File.Create(logFileFUllPath).Dispose()
        End If

        mailer.Log.Filename = Application.StartupPath & "\MailBeeLog\" & mailbeeLogFileName
        Return mailer
    End Function

#End Region

#Region " MailBeeMailMerge "

    Private Function DoMailMergeWithMailMerger(ByVal mailer As Smtp, ByVal mailMerger As MailBeeMailTextMerger) As MailBee.Mime.MailMessage
        ' Subject, HTML and plain bodies are all merged, so a placeholder works in any of them
        ' whichever body mode was used.
        Dim msg = mailer.Message
        msg.Subject = mailMerger.MergeTextWithDictionary(msg.Subject)
        msg.BodyHtmlText = mailMerger.MergeTextWithDictionary(msg.BodyHtmlText)
        msg.BodyPlainText = mailMerger.MergeTextWithDictionary(msg.BodyPlainText)

        Return msg
    End Function

#End Region

End Class
