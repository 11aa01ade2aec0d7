''' <summary>
''' Plain data holder for a company's receipt email template, with no logic of its own: subject,
''' plain-text and HTML bodies, a body-mode string, CC and BCC lists, and an active flag.
''' </summary>
Public Class AcPOSEReceiptEmailTemplate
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
