Namespace POCO
    Public Class TemporarilyPauseStoreRequestBody
        Public Property merchantID As String
        Public Property isPause As Boolean
        ''' <summary>
        ''' How long the store stays paused, e.g. "30m", "1h" or "24h".
        ''' </summary>
        Public Property duration As String
    End Class
End Namespace
