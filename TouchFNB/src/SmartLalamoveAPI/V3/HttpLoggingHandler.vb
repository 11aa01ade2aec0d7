' Copies details of each request passing through the HTTP handler pipeline into the shared
' request-info container. The URL, body text and message object are stored before the request is
' forwarded, and the response object and body afterwards. The response itself is returned to the
' caller unchanged.
Imports System.Net.Http
Imports System.Threading
Imports Newtonsoft.Json
Namespace SmartLalamoveAPI.V3
Class HttpLoggingHandler
    Inherits DelegatingHandler

    Public Sub New(innerHandler As HttpMessageHandler)
        MyBase.New(innerHandler)
    End Sub

    Protected Overrides Async Function SendAsync(request As HttpRequestMessage, cancellationToken As CancellationToken) As Task(Of HttpResponseMessage)
        Dim mLalamoveV3_WebRequestInfo_Container As LalamoveV3_WebRequestInfo_Container = LalamoveV3_WebRequestInfo_Container.GetInstance()
        mLalamoveV3_WebRequestInfo_Container.RequestURL = request.RequestUri.ToString()
        If request.Content IsNot Nothing Then
            ' Buffering first lets the body be read here while the inner handler can still send
            ' it.
            Await request.Content.LoadIntoBufferAsync()
            mLalamoveV3_WebRequestInfo_Container.RequestBody = Await request.Content.ReadAsStringAsync()
        Else
            mLalamoveV3_WebRequestInfo_Container.RequestBody = Nothing
        End If
        mLalamoveV3_WebRequestInfo_Container.RequestMessageInfo = request

        Dim response As HttpResponseMessage = Await MyBase.SendAsync(request, cancellationToken)
        mLalamoveV3_WebRequestInfo_Container.ResponseMessageInfo = response
        If response.Content IsNot Nothing Then
            ' The body is buffered so the caller can still read it after it has been copied here.
            Await response.Content.LoadIntoBufferAsync()
            mLalamoveV3_WebRequestInfo_Container.ResponseBody = Await response.Content.ReadAsStringAsync()
        End If
        Return response
    End Function
End Class
End Namespace
