''' <summary>
''' Plain data holders: an email message record with subject, plain-text and HTML bodies, a body
''' mode, CC and BCC fields and an active flag, plus a recipient that pairs an address with a
''' display name.
''' </summary>
Public Class AcPOSEReceiptEmailMessage
    Public Property AcPOSEReceiptEmailMessageID As String
    Public Property AcPOSEReceiptEmailMessageDesc As String
    Public Property AcCompanyID As String
    Public Property EmailSubject As String
    Public Property EmailMessageBodyMode As String
    Public Property EmailMessageBodyPlainText As String
    Public Property EmailMessageBodyHTML As String

    Public Property Email_CC As String
    Public Property Email_BCC As String

    Public Property IsActive As Boolean

End Class

Public Class EmailRecipient
    Public Property EmailAddress As String
    Public Property Name As String

    Public Sub New(email As String, recipientName As String)
        EmailAddress = email
        Name = recipientName
    End Sub

    ReadOnly Property EmailWithName As String
        Get
            Return $"{Name} <{EmailAddress.Replace(";", ",")}>"
        End Get
    End Property
End Class
