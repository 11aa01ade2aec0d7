' Intercepts every request sent through the shared client handler. It copies the URL, the request
' and response bodies and both messages into the single web request info container, then returns
' the response unchanged.
Imports System.Net.Http

Friend Class HttpLoggingHandler
        Inherits DelegatingHandler
        Public Sub New(ByVal innerHandler As HttpMessageHandler)
            MyBase.New(innerHandler)
        End Sub

        Protected Overrides Async Function SendAsync(request As HttpRequestMessage, cancellationToken As Threading.CancellationToken) As Threading.Tasks.Task(Of HttpResponseMessage)

            Dim info As SmartGrabMart_POSAPI_WebRequestInfo_Container = SmartGrabMart_POSAPI_WebRequestInfo_Container.GetInstance()
            ' RequestBody is cleared when the request has no content. ResponseBody is only set when
            ' content exists; otherwise it keeps the previous call's value.
            info.RequestURL = request.RequestUri.ToString()

            If (request.Content IsNot Nothing) Then
                ' Buffering first lets the body be read as a string here and still be sent by the
                ' inner handler afterwards.
                Await request.Content.LoadIntoBufferAsync()
                info.RequestBody = Await request.Content.ReadAsStringAsync()
            Else
                info.RequestBody = Nothing
            End If

            info.RequestMessageInfo = request
            Dim response As HttpResponseMessage = Await MyBase.SendAsync(request, cancellationToken)

            info.ResponseMessageInfo = response
            If (response.Content IsNot Nothing) Then
                ' Buffering lets callers still read the response content after this handler has
                ' read it.
                Await response.Content.LoadIntoBufferAsync()
                info.ResponseBody = Await response.Content.ReadAsStringAsync()
            End If
            Return response
        End Function
    End Class
