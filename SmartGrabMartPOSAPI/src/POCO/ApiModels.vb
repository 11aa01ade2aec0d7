Imports Newtonsoft.Json
Imports Newtonsoft.Json.Converters
Imports System.Globalization

Namespace POCO
    Public Class NewOrderReadyTimeRequestBody
        Public Property orderId As String
        Public Property newOrderReadyTime As String
        Public Sub New(orderId As String, orderTime As DateTime)
            Me.orderId = orderId
            ' The string is fixed at construction; changing the time later means setting
            ' newOrderReadyTime directly in the same format.
            newOrderReadyTime = GetUTCString_OrderTime(orderTime)
        End Sub

        Private Function GetUTCString_OrderTime(orderTime As DateTime) As String
            ' A local time of 17:30:00.250 in a zone eight hours ahead of UTC becomes
            ' "09:30:00.250Z"; InvariantCulture keeps the separators and digits independent of the
            ' machine's culture.
            Return orderTime.ToUniversalTime().ToString("yyyy-MM-ddTHH:mm:ss.fffZ", CultureInfo.InvariantCulture)

        End Function
    End Class

    Public Class MarkOrderRequestBody
        Public Sub New()

        End Sub
        Public Property orderId As String
        Public Property markStatus As Integer
    End Class

    Public Class CheckCancellationEligibilityResponse
        Public Property cancelAble As Boolean

        Public Property nonCancellationReason As String

        Public Property limitType As String
        Public Property limitTimes As Integer

        ''' <summary>
        ''' Left as Nothing when the JSON has no cancelReasons field, so callers should check it
        ''' before iterating.
        ''' </summary>
        Public Property cancelReasons As Cancelreason()

        Public Class Cancelreason
            Public Property code As String
            Public Property reason As String
        End Class
    End Class

    Public Class ReportDeliveryRequestBody
        Public Sub New()
        End Sub
        Public Property orderId As String
        ''' <summary>
        ''' StringEnumConverter writes the enum member's name, so renaming a DeliveryStateEnum
        ''' member changes the JSON that is sent.
        ''' </summary>
        <JsonConverter(GetType(StringEnumConverter))>
        Public Property fromState As DeliveryStateEnum

        <JsonConverter(GetType(StringEnumConverter))>
        Public Property toState As DeliveryStateEnum
    End Class

    Public Class AcceptRejectOrderRequestBody
        Public Sub New()

        End Sub
        Public Property orderId As String

        <JsonConverter(GetType(StringEnumConverter))>
        Public Property toState As AcceptanceOrderEnum
    End Class

    Public Class GetOAuth2TokenRequestBody
        Public Sub New()

        End Sub

        ''' <summary>
        ''' Lower-case underscore names are serialized as-is, matching the OAuth2 token request
        ''' field names.
        ''' </summary>
        Public Property client_id As String
        Public Property client_secret As String
        Public Property grant_type As String
        Public Property scope As String
    End Class
    Public Class GetOAuth2TokenResponse
        Public Sub New()
        End Sub
        Public Property access_token As String
        Public Property token_type As String
        ''' <summary>
        ''' Under OAuth2, this is the token lifetime in seconds from issue.
        ''' </summary>
        Public Property expires_in As Integer
    End Class
End Namespace
