' Holds the details of the latest HTTP exchange in one shared instance, which HttpLoggingHandler
' overwrites on each send. It also pulls a request ID from the last response's headers.
' GetInstance creates the instance on first use, and the private constructor keeps other code from
' making more.
Imports System.Linq
Imports System.Net.Http
Imports System.Web

Public Class SmartGrabMart_POSAPI_WebRequestInfo_Container

    Private Shared _instance As SmartGrabMart_POSAPI_WebRequestInfo_Container
    Public Shared Function GetInstance() As SmartGrabMart_POSAPI_WebRequestInfo_Container
        If (SmartGrabMart_POSAPI_WebRequestInfo_Container._instance Is Nothing) Then
            SmartGrabMart_POSAPI_WebRequestInfo_Container._instance = New SmartGrabMart_POSAPI_WebRequestInfo_Container()
        End If
        Return SmartGrabMart_POSAPI_WebRequestInfo_Container._instance
    End Function
    Private Sub New()

    End Sub
    Public Property RequestURL As String

    Public Property RequestBody As String
    Public Property ResponseBody As String

    Public Property RequestMessageInfo As HttpRequestMessage
    Public Property ResponseMessageInfo As HttpResponseMessage

    ''' <summary>
    ''' Returns an empty string when no response has been recorded or neither header is present.
    ''' X-Request-ID takes precedence over X-Grabkit-Grab-RequestId when both exist. Only the first
    ''' value of a multi-valued header is used.
    ''' </summary>
    Public Function GetRequestID() As String
        Dim requestID As String = String.Empty

        If (ResponseMessageInfo Is Nothing) Then
            GetRequestID = String.Empty
        Else
            If (ResponseMessageInfo.Headers.Contains("X-Request-ID")) Then
                requestID = ResponseMessageInfo.Headers.GetValues("X-Request-ID").FirstOrDefault()
                GetRequestID = requestID
            ElseIf (ResponseMessageInfo.Headers.Contains("X-Grabkit-Grab-RequestId")) Then
                requestID = ResponseMessageInfo.Headers.GetValues("X-Grabkit-Grab-RequestId").FirstOrDefault()
                GetRequestID = requestID
            Else
                GetRequestID = requestID
            End If
        End If
    End Function
End Class
