' Lazily created single factory that builds payment service objects and maps payment codes to a
' vendor. Boost and iPay88 services are built from settings and managers the caller supplies, and
' the two can then be wrapped together in an AllUnifiedPaymentService. A payment code starting
' with "800" selects Boost, and every other code selects iPay88, so code detection never yields
' none.
Imports System.Net
Imports BoostApiSDK
Imports iPay88API

Public Class PaymentServiceFactory

    Enum PaymentServiceFactoryEnum
        none
        Boost
        iPay88
    End Enum

    Private Shared _instance As PaymentServiceFactory

    ''' <summary>
    ''' The private constructor forces callers to go through GetFactoryInstance.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Shared Function GetFactoryInstance() As PaymentServiceFactory
        ' The first call creates the instance, and later calls return that same object.
        If _instance Is Nothing Then
            _instance = New PaymentServiceFactory()
        End If
        Return _instance
    End Function

    Public Function MakeBoostPaymentService(ByVal boostSetting As IBoostClientSetting, ByVal boostManager As BoostAPIManager) As BoostPaymentService
        Return New BoostPaymentService(boostSetting, boostManager)
    End Function

    Public Function MakeIpay88PaymentService(ByVal iPay88Setting As IiPay88Setting, ByVal iPay88Manager As iPay88Manager, ByVal webRequest As WebRequest) As IPay88PaymentService
        ' Callers may pass their own WebRequest; otherwise one is created for the iPay88 gateway
        ' service URL.
        If webRequest Is Nothing Then
            webRequest = WebRequest.Create(iPay88API.ApiUrl.GatewayService_URL)
        End If
        Return New IPay88PaymentService(iPay88Setting, iPay88Manager, webRequest)
    End Function

    Public Function MakeUnifiedPaymentService(ByVal boostPaymentService As BoostPaymentService, ByVal iPay88PaymentService As IPay88PaymentService) As AllUnifiedPaymentService
        Return New AllUnifiedPaymentService(boostPaymentService, iPay88PaymentService)
    End Function

    Public Function DetectPaymentServiceEnumByPaymentCode(ByVal PaymentCodeParam As String) As PaymentServiceFactoryEnum
        If PaymentCodeIsBoost(PaymentCodeParam) Then
            Return PaymentServiceFactoryEnum.Boost
        End If

        Return PaymentServiceFactoryEnum.iPay88
    End Function

    Public Function GetPaymentServicePaymentVendorName(PaymentServiceEnum As PaymentServiceFactoryEnum) As String
        Select Case PaymentServiceEnum
            Case PaymentServiceFactoryEnum.Boost
                Return "BOOST"
            Case PaymentServiceFactoryEnum.iPay88
                ' The iPay88 vendor name comes from PaymentType.GetPaymentTypeNames rather than a
                ' fixed string.
                Return PaymentType.GetPaymentTypeNames()
            ' Reached for none or any undefined enum value.
            Case Else
                Throw New ArgumentException("PaymentServiceEnum value's is invalid Unable to fetch. PaymentVendorName.")
        End Select
    End Function

    Private Function PaymentCodeIsBoost(ByVal PaymentCodeParam As String) As Boolean
        ' For example, "800123" is Boost while "0800" or "123800" is not; a Nothing code throws
        ' NullReferenceException here.
        Return PaymentCodeParam.StartsWith("800")
    End Function
End Class
