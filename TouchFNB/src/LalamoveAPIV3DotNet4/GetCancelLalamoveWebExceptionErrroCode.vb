' Turns a failed cancel call's WebException into Lalamove's own error text. It reads the HTTP
' response body through HandleGenericWebException, deserializes it into LalamoveAPIErrorResponse
' and returns the first error's message. A private lookup maps a known error code to a title and
' message pair held in CancelRequestWebExApiError.
Imports TouchFNB.SmartLalamoveAPI.V3
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports System.Net
Namespace LalamoveAPIV3DotNet4
Public Module HandleCancelRequestWebException

    ''' <summary>
    ''' Extract webException to error message that return to API caller
    ''' </summary>
    Public Function GetCancelLalamoveWebExceptionErrroCode(ByVal webEx As WebException) As String
        ' A WebException with no response, such as a connection failure, leaves this Nothing, so
        ' the function returns Nothing without reading a body.
        Dim httpWebResp As HttpWebResponse = CType(webEx.Response, HttpWebResponse)
        If httpWebResp Is Nothing Then
            Return Nothing
        End If
        Dim statusCode As String = CInt(httpWebResp.StatusCode)
        Dim statusDesc As String = httpWebResp.StatusDescription

        Dim errMsg As String = String.Format("{0} {1}", statusCode, statusDesc) 'for vb6 compatible

        'Try to read lalamove error message detailed
        Dim responseContent As String = HandleGenericWebException.ReadResponseContent(webEx.Response)
        Dim deserializedObj As LalamoveAPIErrorResponse = HandleGenericWebException.DeserializedErrorResponse(responseContent)
        Dim errCode As String
        ' Null-conditional indexing gives Nothing when the errors list is absent or its first
        ' entry is Nothing, so callers must handle a Nothing result.
        errCode = deserializedObj.errors?(0)?.message
        Return errCode
    End Function

    Private Function GetErrorMessageDescriptionByErrorCode(ByVal errorCode As String) As CancelRequestWebExApiError
        Dim ret As New CancelRequestWebExApiError

        ' Only ERR_CANCELLATION_FORBIDDEN has a description; any other code, including Nothing,
        ' returns Nothing.
        Select Case errorCode
            Case "ERR_CANCELLATION_FORBIDDEN"
                Dim errTitle As String = "Order Cancellation forbidden"
                Dim errMessage As String = "Order cancellation failed. Order can only be cancel when status is 'ASSIGNING_DRIVER' Or changed from 'ASSIGNING_DRIVER' to 'ON_GOING' less than 5 minutes ago."
                ret.ErrorTitle = errTitle
                ret.ErrorMessage = errMessage

            Case Else
                Return Nothing
        End Select

        Return ret
    End Function

End Module
Public Class CancelRequestWebExApiError

    Public Property ErrorTitle As String
    Public Property ErrorMessage As String
End Class
End Namespace
