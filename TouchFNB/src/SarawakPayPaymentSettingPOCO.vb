''' <summary>
''' Holds one SarawakPay configuration: merchant ID, API base URL, active flag, and the two RSA
''' keys. The constructor sets all five at once, and SarawakPaySetting both builds and stores these
''' objects.
''' </summary>
Public Class SarawakPayPaymentSettingPOCO
    Public Property MerchantID As String
    Public Property BaseApiUrl As String
    Public Property IsActive As Boolean
    Public Property MerchantRSAPrivateKey As String
    Public Property SarawakPayRSAPublicKey As String


    Public Sub New(ByVal MerchantID As String, ByVal BaseApiUrl As String, ByVal IsActive As Boolean, ByVal MerchantRSAPrivateKey As String, ByVal SarawakPayRSAPublicKey As String)
        Me.MerchantID = MerchantID
        Me.BaseApiUrl = BaseApiUrl
        Me.IsActive = IsActive
        Me.MerchantRSAPrivateKey = MerchantRSAPrivateKey
        Me.SarawakPayRSAPublicKey = SarawakPayRSAPublicKey
    End Sub
End Class
