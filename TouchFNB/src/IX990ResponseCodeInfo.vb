''' <summary>
''' Contract pairing a response code's description with the action advised for it.
''' </summary>
Public Interface IX990ResponseCodeInfo

    Property Description As String

    Property ActionAdvise As String

End Interface
