''' <summary>
''' Builds URL strings by joining path segments onto a base with single slashes, and picks the live
''' or sandbox module name.
''' </summary>
Public Module UrlHelper
    Private Const GRABMART_MODULE As String = "grabmart"
    Private Const GRABMART_SANDBOX_MODULE As String = "grabmart-sandbox"

    Public Function JoinUriSegments(ByVal uri As String, ByVal ParamArray segments() As String) As String
        If (String.IsNullOrWhiteSpace(uri)) Then
            Return Nothing
        End If

        If (segments Is Nothing OrElse segments.Length = 0) Then
            Return uri
        End If

        ' Each join trims only the slashes where two parts meet, so "api/" plus "/v1" gives
        ' "api/v1"; a trailing slash on the last segment stays.
        Return segments.Aggregate(uri, Function(current, segment) String.Format("{0}/{1}", current.TrimEnd("/"c), segment.TrimStart("/"c)))
    End Function

    Public Function GetModuleUrl(ByVal isSandBox As Boolean)
        If (isSandBox = False) Then
            Return GRABMART_MODULE
        End If
        Return GRABMART_SANDBOX_MODULE
    End Function

End Module
