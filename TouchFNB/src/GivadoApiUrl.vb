''' <summary>
''' Holds the Givado base address, read from DefaultSetting on first use, plus relative request
''' paths.
''' </summary>
Friend Module GivadoApiUrl
    Public BASE_API_URL As String = DefaultSetting.sSolvaDexApiURL

    Public Const AUTHENTICATION_REQUEST_URL = "oauth2/token/client_credentials"

    Public Const UPDATE_ORDERSTATUS_REQUEST_URL As String = "orderStatusUpdate"
End Module
