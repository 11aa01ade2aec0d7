' Converts an HTML email body into MailBee form with its images embedded as inline parts. The HTML
' is loaded into a SmartAccDocumentNote editor and exported against a temporary System.Net.Mail
' message. The exporter's HTML replaces the Smtp message body, and each embedded item becomes an
' attachment whose name and content ID are both its ContentId, so the HTML can refer to it.
' Subject and addresses go only into the temporary message.
Imports System.Net.Mail
Imports MailBee.Mime
Imports MailBee.SmtpMail

Public Class MailBeeHtmlEmbeddedImageHelper

    Public Function SetHtmlMessageWithEmbeddedImage(ByVal mailSmtp As Smtp, ByVal EmailSubject As String,
                                                    ByVal FromAddress As String, ByVal ToAddress As String,
                                                    ByVal EmailMessageHtmlBody As String) As Smtp

        Dim msg = New System.Net.Mail.MailMessage(FromAddress, ToAddress)
        msg.Subject = EmailSubject

        Dim richTextXtra = New SmartAccDocumentNote
        richTextXtra.txtDocumentNote.HtmlText = EmailMessageHtmlBody

        Dim exporter As New SmartRichEditMailMessageExporter(richTextXtra.txtDocumentNote, msg)
        exporter.Export()
        mailSmtp.Message.BodyHtmlText = exporter.HtmlBody
        For Each attach In exporter.EmbeddedAttachments
            Dim headers = New HeaderCollection
            headers.Add(attach.MimeType, attach.MimeType, True)
            Dim option1 As NewAttachmentOptions = New NewAttachmentOptions()
            mailSmtp.Message.Attachments.Add(attach.Stream, attach.ContentId, attach.ContentId, attach.MimeType, headers, option1)
        Next

        Return mailSmtp
    End Function
End Class
