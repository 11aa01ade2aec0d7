' Holds the Lalamove sandbox and live hosts and builds request URLs from them: the IsSandBox flag
' passed to GetBaseUrl and GetVersion picks the host and API version, and UrlCombine joins the
' pieces with exactly one slash at each join.
Namespace SmartLalamoveAPI.V3
	Public Module LalamoveUrl

		Public Const SANDBOX_BASE_URL As String = "https://rest.sandbox.lalamove.com"
		Public Const LIVE_BASE_URL As String = "https://rest.lalamove.com"

		Public Const SANDBOX_VERSION As String = "v2"
		Public Const LIVE_VERSION As String = "v2"

		Public Const MALAYSIA_LOCALE As String = "ms_MY"

		Public _isSandBox As Boolean = False 'Default set to live 

		''' <summary>
		''' Get Base Url
		''' </summary>
		''' <returns></returns>
		Public Function GetBaseUrl(ByVal IsSandBox As Boolean) As String
			If IsSandBox Then
				Return SANDBOX_BASE_URL
			Else
				Return LIVE_BASE_URL
			End If
		End Function

		''' <summary>
		''' Get Version
		''' </summary>
		''' <returns></returns>
		Public Function GetVersion(ByVal IsSandBox As Boolean) As String
			If IsSandBox Then
				Return SANDBOX_VERSION
			Else
				Return LIVE_VERSION
			End If
		End Function

		''' <summary>
		''' URL Combine
		''' </summary>
		''' <param name="url1"></param>
		''' <param name="urls"></param>
		''' <returns></returns>
		Public Function UrlCombine(ByVal url1 As String, ByVal ParamArray urls() As String) As String

			If url1.Length = 0 Then
				Throw New ArgumentNullException("First Url param is empty")
			End If

			' With no further segments the first URL comes back untouched, trailing slash
			' included.
			If urls.Length = 0 Then Return url1

			Dim url As String = url1
			' Example: UrlCombine("base/", "/v2/", " ", "quotations") trims the slashes, skips the
			' blank segment and returns "base/v2/quotations".
			For Each sstr As String In urls

				If String.IsNullOrWhiteSpace(sstr) Then
					Continue For
				End If

				url = url.TrimEnd("/"c, "\"c)
				sstr = sstr.Trim("/"c, "\"c)

				url = $"{url}/{sstr}"

			Next

			Return url

		End Function

	End Module
End Namespace
