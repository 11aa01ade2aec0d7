' Holds the HTTP request and response details last recorded by the logging handler in one lazily
' created shared instance. Any code can read the most recent exchange through GetInstance.
Imports System.Net.Http

Namespace SmartLalamoveAPI.V3
Public Class LalamoveV3_WebRequestInfo_Container
    Private Shared _instance As LalamoveV3_WebRequestInfo_Container

    Public Shared Function GetInstance() As LalamoveV3_WebRequestInfo_Container
        If _instance Is Nothing Then
            _instance = New LalamoveV3_WebRequestInfo_Container
        End If
        Return _instance
    End Function

    ''' <summary>
    ''' The private constructor forces all access through GetInstance.
    ''' </summary>
    Private Sub New()
    End Sub
    Public Property RequestURL As String
    Public Property RequestBody As String
    Public Property ResponseBody As String
    Public Property RequestMessageInfo As HttpRequestMessage
    Public Property ResponseMessageInfo As HttpResponseMessage
End Class
End Namespace
