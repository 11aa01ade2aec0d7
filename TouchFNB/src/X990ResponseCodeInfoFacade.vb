''' <summary>Looks up the text and advice for a PaySys terminal status code; Nothing for an unknown code.</summary>
Public Class X990ResponseCodeInfoFacade
    Public Function GetResponseInfoByStatusCode(statusCode As String) As IX990ResponseCodeInfo
        Return PaySys_X990_ISO8583ResponseCode_Helper.GetInstance().GetResponseCodeInfo(statusCode)
    End Function
End Class
