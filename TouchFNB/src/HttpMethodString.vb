''' <summary>
''' Holds the HTTP method names POST, PUT and GET as string constants.
''' </summary>
Module HttpMethodString
    Public Const HTTP_POST As String = "POST"

    Public Const HTTP_PUT As String = "PUT"

    Public Const HTTP_GET As String = "GET"
End Module
