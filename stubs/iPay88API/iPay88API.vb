' Stand-in for the iPay88 e-wallet SDK (payment types, the void-payment request and result, the gateway's address).
' A billing service is not rebuilt here. The gateway address points at this machine, where nothing answers unless a
' test starts its own listener and sets ApiUrl.GatewayService_URL to it, so every payment and void stays unpaid.
' It holds only what TouchFNB uses; it is not the vendor's library.
Namespace iPay88API

    Public Class ApiUrl
        ''' <summary>The gateway's address; nothing answers at the default one.</summary>
        Public Shared Property GatewayService_URL As String = "http://localhost:9/iPay88/GatewayService"
    End Class

    Public Class PaymentType
        Public Enum PaymentTypesEnum
            UNKNOWN = 0
            All = 1
            UNIFIED = 2
        End Enum

        ' Name (as in AcPayment.PaymentType), description and short description of each type.
        Private Shared ReadOnly Names As New Dictionary(Of PaymentTypesEnum, String()) From {
            {PaymentTypesEnum.UNKNOWN, {"UNKNOWN", "Unknown e-wallet", "UNKNOWN"}},
            {PaymentTypesEnum.All, {"IPAY88", "iPay88 e-wallet", "IPAY88"}},
            {PaymentTypesEnum.UNIFIED, {"IPAY88", "iPay88 e-wallet", "IPAY88"}}}

        ''' <summary>The type's name; a type with no entry throws KeyNotFoundException.</summary>
        Public Shared Function GetPaymentTypeNames(Optional type As PaymentTypesEnum = PaymentTypesEnum.All) As String
            Return Names(type)(0)
        End Function

        Public Shared Function GetPaymentTypeDescription(type As PaymentTypesEnum) As String
            Return Names(type)(1)
        End Function

        Public Shared Function GetPaymentTypeShortDescription(type As PaymentTypesEnum) As String
            Return Names(type)(2)
        End Function
    End Class

    Public Class IPay88ApiError
        Public Property Message As String

        Public Overrides Function ToString() As String
            Return Message
        End Function
    End Class

    Namespace ApiVoidPaymentData
        Public Class VoidTransaction
            Public Property merchantcode As String
            Public Property cctransid As String
            Public Property amount As String
            Public Property currency As String
            Public Property signature As String
        End Class

        Public Class Body
            Public Property VoidTransaction As New VoidTransaction
        End Class

        Public Class Envelope
            Public Property Body As New Body
        End Class
    End Namespace

    Namespace ApiVoidPaymentResult
        Public Class VoidTransactionResponse
            Public Property VoidTransactionResult As String
        End Class

        Public Class Body
            Public Property VoidTransactionResponse As New VoidTransactionResponse
        End Class

        Public Class Envelope
            Public Property Body As New Body
        End Class
    End Namespace

    Namespace ApiGateWayServiceResult
        ''' <summary>The gateway's answer to a payment request.</summary>
        Public Class Envelope
            Public Property Status As String
            Public Property ErrDesc As String
            Public Property TransId As String
            Public Property AuthCode As String
        End Class
    End Namespace

    Public Class ApiVoidPaymentResultEnum
        Public Enum VoidResultResponseCodes
            _0 = 0
        End Enum

        Public Shared Function GetEnumDescription(code As VoidResultResponseCodes) As String
            Select Case code
                Case VoidResultResponseCodes._0
                    Return "Approved"
                Case Else
                    Return "Declined (" & CInt(code) & ")"
            End Select
        End Function
    End Class

End Namespace
