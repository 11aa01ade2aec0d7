''' <summary>
''' Holds the WeChat Pay client configuration as plain get/set properties. WeChatPaySetting fills it
''' field by field from the ACWeChatPaymentSetting row. Every property only stores and returns its
''' value, except AccessToken, whose getter calls WeChatAccessToken.GetWeChatAccessToken with the
''' current ClientID on each read.
''' </summary>
Public Class ClientSettingPOCO
    Private _ClientID As String
    Public Property ClientID() As String
        Get
            Return _ClientID
        End Get
        Set(ByVal value As String)
            _ClientID = value
        End Set
    End Property

    Private _ClientSecret As String
    Public Property ClientSecret() As String
        Get
            Return _ClientSecret
        End Get
        Set(ByVal value As String)
            _ClientSecret = value
        End Set
    End Property
    Private _AccessToken As String
    Public Property AccessToken() As String
        Get
            ' Each read performs the socket login and database query. A non-blank result replaces
            ' the stored token. A blank one, which the function returns on any error or missing
            ' row, leaves the last set value in place.
            Dim sToken As String = WeChatAccessToken.GetWeChatAccessToken(ClientID)
            If Not String.IsNullOrWhiteSpace(sToken.Trim) Then
                _AccessToken = sToken
            End If

            Return _AccessToken
        End Get
        Set(ByVal value As String)
            _AccessToken = value
        End Set
    End Property
    Private _RefreshToken As String
    Public Property RefreshToken() As String
        Get
            Return _RefreshToken
        End Get
        Set(ByVal value As String)
            _RefreshToken = value
        End Set
    End Property
    Private _PrivateRSAKey As String
    Public Property PrivateRSAKey() As String
        Get
            Return _PrivateRSAKey
        End Get
        Set(ByVal value As String)
            _PrivateRSAKey = value
        End Set
    End Property

    Private _storeID As String
    Public Property StoreID() As String
        Get
            Return _storeID
        End Get
        Set(ByVal value As String)
            _storeID = value
        End Set
    End Property

    Private _SandBoxMode As Boolean
    Public Property SandBoxMode() As Boolean
        Get
            Return _SandBoxMode
        End Get
        Set(ByVal value As Boolean)
            _SandBoxMode = value
        End Set
    End Property
End Class
