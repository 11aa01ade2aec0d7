Imports System.Net.Http

''' <summary>
''' A partner API call that failed; Response holds the reply, so callers can read its status and body.
''' </summary>
Public Class SmartGrabMart_POSAPI_WebException
    Inherits Exception

    Public ReadOnly Property Response As HttpResponseMessage

    Public Sub New(message As String, response As HttpResponseMessage, Optional innerException As Exception = Nothing)
        MyBase.New(message, innerException)
        Me.Response = response
    End Sub
End Class
