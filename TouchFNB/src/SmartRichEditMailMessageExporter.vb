Imports System.Text.RegularExpressions

''' <summary>
''' Turns a note's HTML into a mail body whose pictures travel as attachments: every image held
''' inline (a data: URI) becomes an attachment with a content id, and the body refers to it as cid:.
''' </summary>
Public Class SmartRichEditMailMessageExporter

    Public Class EmbeddedAttachment
        Public Property Stream As IO.Stream
        Public Property ContentId As String
        Public Property MimeType As String
    End Class

    Private ReadOnly _note As SmartAccDocumentNote.DocumentNoteText
    Private ReadOnly _message As System.Net.Mail.MailMessage

    Public ReadOnly Property EmbeddedAttachments As New List(Of EmbeddedAttachment)
    Public Property HtmlBody As String = ""

    Public Sub New(note As SmartAccDocumentNote.DocumentNoteText, message As System.Net.Mail.MailMessage)
        _note = note
        _message = message
    End Sub

    Public Sub Export()
        EmbeddedAttachments.Clear()
        HtmlBody = Regex.Replace(If(_note.HtmlText, ""), "src\s*=\s*[""']data:([^;""']+);base64,([^""']+)[""']",
            Function(m)
                Dim attach As New EmbeddedAttachment With {.ContentId = "image" & (EmbeddedAttachments.Count + 1).ToString, .MimeType = m.Groups(1).Value,
                                                           .Stream = New IO.MemoryStream(Convert.FromBase64String(m.Groups(2).Value))}
                EmbeddedAttachments.Add(attach)
                Return "src=""cid:" & attach.ContentId & """"
            End Function, RegexOptions.IgnoreCase)
        _message.Body = HtmlBody
        _message.IsBodyHtml = True
    End Sub
End Class
