' Bundles the outcome of an iPay88 web call: a success flag, the parsed Envelope, the raw XML text
' and any IPay88ApiError, all set together by the constructor. ToString appends each value as a
' labelled block after the default type name.
Imports Newtonsoft.Json
Imports iPay88API
Imports iPay88API.ApiGateWayServiceResult

Public Class iPay88PaymentResult
    Public Property apiResult As Envelope
    Public Property xmlResult As String
    Public Property IsWebResponseSuccess As Boolean
    Public Property IPay88ApiError As iPay88API.IPay88ApiError

    Public Sub New(ByVal IsWebResponseSuccessParam As Boolean,
                   ByVal apiResult As Envelope,
                   ByVal xmlResult As String,
                   ByVal IPay88ApiErrorParam As iPay88API.IPay88ApiError
                   )
        Me.IsWebResponseSuccess = IsWebResponseSuccessParam
        Me.apiResult = apiResult
        Me.xmlResult = xmlResult
        Me.IPay88ApiError = IPay88ApiErrorParam
    End Sub

    ''' <summary>
    ''' Each value goes on the line after its label. A Nothing apiResult or error prints as an empty
    ''' string, and object values show whatever their own ToString returns.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim str = MyBase.ToString()
        Dim rowstr = "{0} value: " + Environment.NewLine + "{1}"

        str += Environment.NewLine + String.Format(rowstr, "xmlResult", Me.xmlResult)
        str += Environment.NewLine + String.Format(rowstr, "IsWebResponseSuccess", Me.IsWebResponseSuccess)
        str += Environment.NewLine + String.Format(rowstr, "apiResult", Me.apiResult)
        str += Environment.NewLine + String.Format(rowstr, "IPay88ApiError", Me.IPay88ApiError)
        Return str
    End Function
End Class
