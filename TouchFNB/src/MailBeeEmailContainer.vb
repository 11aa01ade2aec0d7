''' <summary>
''' Holds one shared MailBeeEmailContainer, created when the type is initialized, and through it a
''' single MailBeeEmailAttachment that is created on first request and reused afterwards, so report
''' export and later readers share the same attachment bytes.
''' </summary>
Public Class MailBeeEmailContainer


    Public Sub New()

    End Sub

    Private Shared _instance As MailBeeEmailContainer = New MailBeeEmailContainer

    Public Shared Function GetInstance() As MailBeeEmailContainer
        If _instance Is Nothing Then Return New MailBeeEmailContainer Else Return _instance
    End Function

    Private _MailBeeEmailAttachmentInstance As MailBeeEmailAttachment

    Public Function GetMailBeeEmailAttachmentInstance() As MailBeeEmailAttachment
        If _MailBeeEmailAttachmentInstance Is Nothing Then
            _MailBeeEmailAttachmentInstance = New MailBeeEmailAttachment
        End If
        Return _MailBeeEmailAttachmentInstance
    End Function


End Class
