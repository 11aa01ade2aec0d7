''' <summary>The rich-text note a mail body is written in; its text is HTML.</summary>
Public Class SmartAccDocumentNote
    Public ReadOnly Property txtDocumentNote As New DocumentNoteText

    Public Class DocumentNoteText
        Public Property HtmlText As String = ""
    End Class
End Class
