''' <summary>
''' Maps a Lalamove order status code to short display text. Three codes are handled here, and every
''' other code goes to LalamoveAPI.LalamoveOrderStatusHelper.
''' </summary>
Public Module TouchSeriesLalamoveOrderStatusHelper
    Public Function GetStatusShortDesciption(ByVal statusCode As String) As String
        Dim statusShortDesc As String = ""
        Select Case statusCode
            Case Is = "QUOTED"
                statusShortDesc = "Quoted"
            Case Is = "QUOTED_PAID"
                statusShortDesc = "Quoted Paid"
            Case Is = "MOVED"
                statusShortDesc = "Moved"
            ' Any code not listed above, including Nothing, is passed on unchanged.
            Case Else
                statusShortDesc = LalamoveAPI.LalamoveOrderStatusHelper.GetStatusShortDesciption(statusCode)
        End Select
        Return statusShortDesc
    End Function
End Module
