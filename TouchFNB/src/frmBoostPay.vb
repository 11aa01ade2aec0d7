Imports BoostApiSDK

''' <summary>Boost merchant-scan payment; the steps are those of frmiPay88Pay.</summary>
Public Class frmBoostPay
    Inherits frmiPay88Pay

    Public Sub New()
        MyBase.New()
        ' The requery button inherited from the base form is hidden for this payment type.
        btnRequery.Visible = False
    End Sub

    Protected Overrides Function CreatePaymentService() As IEwalletPaymentService
        Dim setting As IBoostClientSetting = New BoostSQLClientSetting()
        ' LoadSetting must run before SettingValue is read, because the API token and sandbox flag
        ' passed to the API manager come from it.
        setting.LoadSetting()
        Return PaymentServiceFactory.GetFactoryInstance.MakeBoostPaymentService(setting, New BoostAPIManager(setting.SettingValue.APIToken, setting.SettingValue.sandboxMode))
    End Function
End Class
