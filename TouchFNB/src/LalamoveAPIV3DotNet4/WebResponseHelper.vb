' Reads a web response body into a string and also stores it as ResponseJson on the request
' container. When the response is Nothing, it returns an empty string and leaves the container
' unchanged.
Imports System.IO
Imports System.Net
Namespace LalamoveAPIV3DotNet4
Public Class WebResponseHelper

    Public Function ProcessWebResponse(ByVal apiResponse As WebResponse) As String
        If apiResponse Is Nothing Then
            Return String.Empty
        End If

        Dim responseStream As Stream = apiResponse.GetResponseStream()

        Dim respMemoryStream As New MemoryStream()
        ' The body is buffered in memory and rewound to position 0 so the reader starts from the
        ' first byte.
        responseStream.CopyTo(respMemoryStream)
        respMemoryStream.Seek(0, SeekOrigin.Begin)

        Dim respReader As New StreamReader(respMemoryStream)
        Dim responseContent As String = respReader.ReadToEnd()

        Dim container As LalamoveAPIV3Net4_RequestContainer = LalamoveAPIV3Net4_RequestContainer.GetInstance()
        container.ResponseJson = responseContent
        Return responseContent
    End Function
End Class
End Namespace
