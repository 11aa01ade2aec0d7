''' <summary>The iPay88 merchant setting read from AciPay88Setting.</summary>
Public Class iPay88SettingPOCO
    Public Property MerchantId As String
    Public Property MerchantKey As String
    Public Property sandboxMode As Boolean
End Class
