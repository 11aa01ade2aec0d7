''' <summary>
''' A plain holder with no validation. Until set, the port is 0 and the strings are Nothing.
''' </summary>
Public Class SmartFtpConnectionInfo

    Private FFtpServerAddress As String

    Private FFtpServerPort As Integer

    Private FFtpServerUserName As String

    Private FFtpServerPassword As String
    Sub New()
    End Sub

    ''' <summary>
    ''' The setter keeps the string exactly as passed, with no trimming, so surrounding spaces or an
    ''' empty string reach whatever reads this property.
    ''' </summary>
    Public Property FtpServerAddress() As String
        Get
            Return Me.FFtpServerAddress
        End Get
        Set(value As String)
            Me.FFtpServerAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Any Integer is stored as given, so a negative port or one above 65535 is kept; no range
    ''' check happens here.
    ''' </summary>
    Public Property FtpServerPort() As Integer
        Get
            Return Me.FFtpServerPort
        End Get
        Set(value As Integer)
            Me.FFtpServerPort = value
        End Set
    End Property

    Public Property FtpServerUserName() As String
        Get
            Return Me.FFtpServerUserName
        End Get
        Set(value As String)
            Me.FFtpServerUserName = value
        End Set
    End Property

    Public Property FtpServerPassword() As String
        Get
            Return Me.FFtpServerPassword
        End Get
        Set(value As String)
            Me.FFtpServerPassword = value
        End Set
    End Property

End Class
