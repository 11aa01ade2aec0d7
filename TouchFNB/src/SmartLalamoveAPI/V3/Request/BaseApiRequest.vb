' Holds the settings shared by each request class and builds the two URL forms a request needs:
' the absolute address made from the base URL, version and endpoint, and the slash-led,
' version-relative path used for signing.
Namespace SmartLalamoveAPI.V3.Request
    Public MustInherit Class BaseApiRequest
        Protected _baseUrl As String
        ''' <summary>
        ''' Fixed at v3, and combined into both the full URL and the signing path.
        ''' </summary>
        Protected _apiVersion As String = "v3"
        Protected _apiKey As String
        Protected _apiSecret As String
        Protected _country_UN_Locode As LalamoveEnum.CountryUNLocodeEnum
        Public Sub New(baseUrl As String,
                       apiKey As String,
                       apiSecret As String,
                       country_UN_Locode As LalamoveEnum.CountryUNLocodeEnum)
            _baseUrl = baseUrl
            _apiKey = apiKey
            _apiSecret = apiSecret
            _country_UN_Locode = country_UN_Locode
        End Sub

        Public Function GetRequestFullPath(endpointPath As String)
            Return LalamoveUrl.UrlCombine(_baseUrl, _apiVersion, endpointPath)
        End Function

        ''' <summary>
        ''' Overridable so a request class can change how its signing path is formed; by default it
        ''' puts a slash before the version and path.
        ''' </summary>
        Protected Overridable Function GetRequestUrlPathForSignature(requestUrlPath As String) As String
            Return "/" & LalamoveUrl.UrlCombine(_apiVersion, requestUrlPath)
        End Function

    End Class
End Namespace
