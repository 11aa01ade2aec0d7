''' <summary>
''' Holds the Boost merchant, outlet, sandbox flag and API token, and checks that the required
''' values are present. Every read of APIToken asks BoostAccessToken for a token using the current
''' MerchantId and OutletId, so both should be filled first. A blank result keeps the token last
''' stored.
''' </summary>
Public Class BoostClientSettingPOCO
    Public sandboxMode As Boolean
    Private _aPIToken As String
    Public MerchantId As String
    Public OutletId As String
    Public Property APIToken As String
        Get
            Dim retrievedToken = BoostAccessToken.GetBoostAccessToken(MerchantId, OutletId)
            If Not String.IsNullOrWhiteSpace(retrievedToken.Trim()) Then
                _aPIToken = retrievedToken
            End If
            Return _aPIToken
        End Get
        Set(Value As String)
            _aPIToken = Value
        End Set
    End Property

    ''' <summary>
    ''' Throws NoNullAllowedException on the first blank value (token, then merchant, then outlet)
    ''' instead of returning False, so True is its only return value. The token check itself
    ''' triggers a fetch.
    ''' </summary>
    Public Function IsSettingValid() As Boolean
        Dim ErrorNoticeTemplate = "{0}" & Environment.NewLine & Environment.NewLine &
        "Please Contact administrative/Vendor if problem still exist."
        If String.IsNullOrWhiteSpace(APIToken) Then Throw New NoNullAllowedException(String.Format(ErrorNoticeTemplate, "ApiToken is empty. Get/Refresh new Boost API Token from your server and Try Again."))
        If String.IsNullOrWhiteSpace(MerchantId) Then Throw New NoNullAllowedException(String.Format(ErrorNoticeTemplate, "MerchantId is empty. Check your Boost setting value in eWallet Setting."))
        If String.IsNullOrWhiteSpace(OutletId) Then Throw New NoNullAllowedException(String.Format(ErrorNoticeTemplate, "OutletId is empty. Check your Boost setting value in eWallet Setting."))
        Return True
    End Function
End Class
