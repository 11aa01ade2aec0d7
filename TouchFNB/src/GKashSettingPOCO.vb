''' <summary>The GKash merchant setting.</summary>
Public Class GKashSettingPOCO
    Public Property MerchantId As String
End Class
