Imports BoostApiSDK

''' <summary>One scan for any e-wallet: codes starting "800" go to Boost, others to iPay88.</summary>
Public Class frmUnifiedAllPayment
    Inherits frmiPay88Pay

    ''' <summary>
    ''' Set by KeepResult from the payment code of the kept result, so after a scan it holds the
    ''' service the factory detects for that code.
    ''' </summary>
    Public Property ResPaymentServiceEnum As PaymentServiceFactory.PaymentServiceFactoryEnum

    Public ReadOnly Property IsTransactionSuccess As Boolean
        Get
            Return TransactionSuccess
        End Get
    End Property

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Boost's settings are loaded before SettingValue supplies its API token and sandbox flag.
    ''' iPay88 takes its sandbox flag from its own settings, and the factory wraps both services in
    ''' one unified service.
    ''' </summary>
    Protected Overrides Function CreatePaymentService() As IEwalletPaymentService
        Dim factory As PaymentServiceFactory = PaymentServiceFactory.GetFactoryInstance
        Dim boostSetting As IBoostClientSetting = New BoostSQLClientSetting()
        boostSetting.LoadSetting()
        Dim boost As BoostPaymentService = factory.MakeBoostPaymentService(boostSetting, New BoostAPIManager(boostSetting.SettingValue.APIToken, boostSetting.SettingValue.sandboxMode))
        Dim iPay88Setting As New iPay88SQLClientSetting()
        Dim iPay88 As IPay88PaymentService = factory.MakeIpay88PaymentService(iPay88Setting, New iPay88Manager(iPay88Setting.SettingValue.sandboxMode), Nothing)
        Return factory.MakeUnifiedPaymentService(boost, iPay88)
    End Function

    Protected Overrides Sub KeepResult(result As IeWalletResult, paymentCode As String)
        ' The base class keeps the result first, and the enum is then derived from the same
        ' payment code.
        MyBase.KeepResult(result, paymentCode)
        ResPaymentServiceEnum = PaymentServiceFactory.GetFactoryInstance.DetectPaymentServiceEnumByPaymentCode(paymentCode)
    End Sub
End Class
