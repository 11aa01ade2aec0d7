''' <summary>One GKash payment outcome.</summary>
Public Class GKashEwalletResult
End Class
