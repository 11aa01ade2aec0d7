''' <summary>
''' Holds the Boost merchant settings and provides the API token, fetching it from the server on
''' every read. The APIToken getter asks BoostAccessToken for a token using MerchantId and OutletId.
''' It keeps the last usable value in a private field, which also holds a value set directly.
''' IsSettingValid checks the token, merchant and outlet in that order and throws instead of
''' returning False.
''' </summary>
Public Class BoostClientSettingPOCO

    Public sandboxMode As Boolean
    Public MerchantId As String
    Public OutletId As String
    Private _aPIToken As String

    Public Property APIToken As String
        Get
            ' This is a server call on every read, keyed by MerchantId and OutletId, so both
            ' fields must be set before the token is read.
            Dim boostAPITokenFromServer As Object = BoostAccessToken.GetBoostAccessToken(Me.MerchantId, Me.OutletId)
            ' A non-blank server value overwrites the cached field, so a later read that gets a
            ' blank value returns that earlier token.
            If Not String.IsNullOrWhiteSpace(boostAPITokenFromServer.Trim) Then
                _aPIToken = CStr(boostAPITokenFromServer)
                ' if value from server is NULL or Empty then use value that stored in Database ACPOS_PosSetting Table
            End If
            Return _aPIToken
        End Get
        Set(value As String)
            _aPIToken = value
        End Set
    End Property


    ''' <summary>
    ''' Reads APIToken first, so the server lookup runs even when MerchantId is still empty.
    ''' </summary>
    Public Function IsSettingValid() As Boolean
        ' The specific reason is placed first, then two line breaks, then the contact advice.
        Dim ErrorMessageTemplate As String = "{0}" + Environment.NewLine + Environment.NewLine + "Please Contact administrative/Vendor if problem still exist."
        If String.IsNullOrWhiteSpace(Me.APIToken) Then
            Throw New NoNullAllowedException(String.Format(ErrorMessageTemplate, "ApiToken is empty. Get/Refresh new Boost API Token from your server and Try Again."))
        End If
        If String.IsNullOrWhiteSpace(Me.MerchantId) Then
            Throw New NoNullAllowedException(String.Format(ErrorMessageTemplate, "MerchantId is empty. Check your Boost setting value in eWallet Setting."))
        End If
        If String.IsNullOrWhiteSpace(Me.OutletId) Then
            Throw New NoNullAllowedException(String.Format(ErrorMessageTemplate, "OutletId is empty. Check your Boost setting value in eWallet Setting."))
        End If
        Return True
    End Function

End Class
