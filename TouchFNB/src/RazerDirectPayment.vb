''' <summary>
''' Holds the Razer direct payment link catch-error number as an integer constant.
''' </summary>
Public Module RazerDirectPayment
    Public Const RAZER_DIRECTPAYMENTLINK_CATCHERROR As Integer = 98000
End Module
