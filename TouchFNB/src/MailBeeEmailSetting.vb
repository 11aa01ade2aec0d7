''' <summary>
''' Holds one row of e-receipt SMTP settings, with the password already decrypted by
''' MailBeeEmailSettingDBRepo. MailServerTimeoutSeconds returns the stored MailServerTimeout
''' multiplied by 1000, so a stored 30 yields 30000, which SetupMailServer assigns as the SMTP
''' timeout.
''' </summary>
Public Class MailBeeEmailSetting

    ''//AcPOSEReceiptEmailSetting
    Public Property AcPOSEReceiptEmailSettingID As String
    Public Property AcPOSEReceiptEmailSettingDesc As String
    Public Property AcCompanyID As String
    Public Property CompanyEmailAddress As String
    Public Property CompanyEmailName As String
    Public Property OutgoingMailServerSMTP As String
    Public Property LoginUserName As String
    Public Property LoginPassword_Decrypted As String
    Public Property OutgoingMailServerPort As Integer
    Public Property MailServerTimeout As Integer
    Public Property IsEnableAuthentication As Boolean
    Public Property IsEnableSSL As Boolean
    Public Property IsRememberPassword As Boolean
    Public Property IsActive As Boolean

    Public ReadOnly Property MailServerTimeoutSeconds As Integer
        Get
            Return Me.MailServerTimeout * 1000
        End Get
    End Property


End Class
